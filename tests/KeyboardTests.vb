''' <summary>The on-screen keyboards type through the user32 stand-in, under Xvfb.</summary>
Public Class KeyboardTests
    Inherits UiTest

    Private Shared Sub InCompose(ByVal act As Action(Of メール送信画面フォーム))
        Dim main As 基本画面フォーム = StartMain()
        Modal(Of メール送信画面フォーム)(Sub() Click(main, "button3"), act)
    End Sub

    Private Shared Sub Keys(ByVal form As Form, ByVal ParamArray names() As String)
        For Each name As String In names
            Click(form, name)
        Next
        Pump()
    End Sub

    <Test()>
    Public Sub ComposeKeysTypeIntoThePickedField()
        InCompose(Sub(compose)
                      ' あ, か, ヲ (romaji, as no input method runs), a, 1, @, 変換/空白
                      Click(Named(compose, "label1"))
                      Keys(compose, "ButtonEx4", "ButtonEx171", "ButtonEx102", "ButtonEx269", "ButtonEx195", "ButtonEx228", "ButtonEx2")
                      ' The seven keys give "a", "ka", "wo", "a", "1", "@" and a space, in that
                      ' order.
                      Assert.AreEqual("akawoa1@ ", compose.textToAddress.Text)
                      Assert.IsTrue(compose.textSubject.ReadOnly AndAlso compose.textBody.ReadOnly)

                      Click(Named(compose, "label2"))
                      ' Of these three keys, only one character, "c", is left in the subject.
                      Keys(compose, "ButtonEx268", "ButtonEx10", "ButtonEx267")
                      Assert.AreEqual("c", compose.textSubject.Text)
                      Assert.IsTrue(compose.textToAddress.ReadOnly AndAlso compose.textBody.ReadOnly)

                      ' The field itself, clicked, is picked as well.
                      compose.textBody.Focus()
                      ' The middle key splits the body into two lines, "d" and "e".
                      Keys(compose, "ButtonEx266", "ButtonEx3", "ButtonEx265")
                      Assert.AreEqual({"d", "e"}, compose.textBody.Lines)
                      compose.textBody.SelectionStart = 0
                      ' With the caret at 0, this key removes the "d" after the caret and keeps
                      ' the line break, so the first line is left empty.
                      Keys(compose, "ButtonEx9")
                      Assert.AreEqual({"", "e"}, compose.textBody.Lines)
                      Assert.IsTrue(compose.textToAddress.ReadOnly AndAlso compose.textSubject.ReadOnly)
                      ' Typing into the body left the other two fields as they were.
                      Assert.AreEqual("akawoa1@ ", compose.textToAddress.Text)
                      Assert.AreEqual("c", compose.textSubject.Text)
                  End Sub)
    End Sub

    <Test()>
    Public Sub UpperCaseKeySwitchesTheLetters()
        InCompose(Sub(compose)
                      Dim caseKey As ButtonEx = compose.ButtonEx235
                      Click(Named(compose, "label2"))
                      ' ButtonEx235 switches the case, ButtonEx269 types a and ButtonEx244 types
                      ' z; after one press the letters come out as "AZ" and the key's caption
                      ' turns to 小文字.
                      Keys(compose, "ButtonEx235", "ButtonEx269", "ButtonEx244")
                      Assert.AreEqual("小文字", caseKey.Text)
                      ' A second press returns to lower case, so ButtonEx269 adds "a" and the
                      ' caption reads 大文字 again.
                      Keys(compose, "ButtonEx235", "ButtonEx269")
                      Assert.AreEqual("大文字", caseKey.Text)
                      Assert.AreEqual("AZa", compose.textSubject.Text)
                  End Sub)
    End Sub

    <Test()>
    Public Sub SettingsKeysTypeIntoTheFocusedField()
        Dim main As 基本画面フォーム = StartMain()
        Modal(Of 設定画面フォーム)(Sub() Click(main, "Button7"),
            Sub(settings)
                ' Unlike compose, where a label picks the field, here focusing the name field
                ' makes it the target of the keys.
                Dim name As TextBox = Part(Of TextBox)(settings, "TextBox8")
                name.Focus()
                ' m, z, @, ., then upper case Y and Z, 後退, and 削除 before the first letter
                Keys(settings, "ButtonEx257", "ButtonEx244", "ButtonEx228", "ButtonEx215", "ButtonEx235", "ButtonEx245", "ButtonEx244", "ButtonEx10")
                ' 後退 removed the "Z" just before the caret, leaving "mz@.Y"; the case key is still
                ' on upper case, so its caption still offers 小文字.
                Assert.AreEqual("mz@.Y", name.Text)
                Assert.AreEqual("小文字", settings.ButtonEx235.Text)
                name.SelectionStart = 0
                ' 削除 at position 0 removes the letter after the caret, the "m".
                Keys(settings, "ButtonEx9")
                Assert.AreEqual("z@.Y", name.Text)
            End Sub)
    End Sub

End Class
