''' <summary>The start: the main screen lists what is on disk, and the trial check.</summary>
Public Class StartTests
    Inherits UiTest

    Private Shared Sub WriteMail(ByVal box As String, ByVal number As Integer)
        ' Writes each mail as four LF-separated lines (date, recipient, subject, body); the day is
        ' "0" plus the number, so numbers 1 to 9 give a valid date, e.g. 2 gives "2026/12/02
        ' 10:00:00".
        WriteData(box & "/maildata/" & number & ".mld", "2026/12/0" & number & " 10:00:00" & vbLf & "to" & number & "@localhost" & vbLf & "subject " & number & vbLf & "body " & number)
    End Sub

    Public Shared Function Column(ByVal list As ListView, ByVal index As Integer) As String()
        ' Returns one sub-item text per row, in displayed order; the tests read index 2 for the
        ' subject and 0 for the date.
        Return list.Items.Cast(Of ListViewItem)().Select(Function(row) row.SubItems(index).Text).ToArray()
    End Function

    <Test()>
    Public Sub StartListsMailsNewestFirstWithoutTheDeletedOnes()
        For i As Integer = 1 To 3
            WriteMail("inbox", i)
        Next
        WriteMail("outbox", 1)
        WriteMail("outbox", 2)
        ' The mails listed in delete_in and delete_out are the ones the asserts below expect to be
        ' left out.
        WriteData("count_in", "3" & vbLf)
        WriteData("count_out", "2" & vbLf)
        WriteData("delete_in", "2" & vbLf)
        WriteData("delete_out", "1" & vbLf)

        Dim main As 基本画面フォーム = StartMain()

        Assert.IsTrue(main.Visible)
        Dim received As ListView = Part(Of ListView)(main, "listView1")
        ' Inbox mail 2 is deleted, so only 3 and 1 remain, newest first.
        Assert.AreEqual({"subject 3", "subject 1"}, Column(received, 2))
        Assert.AreEqual({"subject 2"}, Column(main.ListView2, 2))
        Assert.AreEqual({"2026/12/02 10:00:00"}, Column(main.ListView2, 0))
        ' The second row is mail 1, past the deleted mail 2.
        received.Items(1).Selected = True
        ' Lets the selection change be handled before textBox1 is read.
        Pump(50)
        Assert.AreEqual("body 1", Part(Of TextBox)(main, "textBox1").Text)
        CollectionAssert.IsEmpty(Boxes)
    End Sub

    <Test()>
    Public Sub TrialOverStopsBeforeTheMainScreen()
        ' Both a count of 8 and a count of -1 must end the trial before the main screen is shown.
        For Each count As String In {"8", "-1"}
            WriteData("count", count & vbLf)
            ' Built directly rather than through StartMain, because the form is expected to close
            ' and dispose itself.
            Dim main As New 基本画面フォーム()
            main.Show()
            Pump(100)
            Assert.IsFalse(main.Visible, "count " & count)
            Assert.IsTrue(main.IsDisposed, "count " & count)
        Next
        ' The count 7 is the case that still opens the main screen.
        WriteData("count", "7" & vbLf)
        Assert.IsTrue(StartMain().Visible, "count 7")
    End Sub

    <Test()>
    Public Sub ScreensOpenedFromTheMainScreenAreDisposedWhenClosed()
        WriteMail("inbox", 1)
        WriteData("count_in", "1" & vbLf)
        Dim main As 基本画面フォーム = StartMain()
        Dim opened As New List(Of Form)

        ' Button7 opens settings; closing it once with Button3 and once with Button2 covers both
        ' ways out.
        Modal(Of 設定画面フォーム)(Sub() Click(main, "Button7"), Sub(settings)
                                                                  opened.Add(settings)
                                                                  Click(settings, "Button3")
                                                              End Sub)
        Modal(Of 設定画面フォーム)(Sub() Click(main, "Button7"), Sub(settings)
                                                                  opened.Add(settings)
                                                                  Click(settings, "Button2")
                                                              End Sub)
        Modal(Of メール送信画面フォーム)(Sub() Click(main, "button3"), AddressOf opened.Add)
        ' A received mail is selected first so Button4 has a mail to reply to.
        Part(Of ListView)(main, "listView1").Items(0).Selected = True
        Pump(50)
        Modal(Of メール送信画面フォーム)(Sub() Click(main, "Button4"), AddressOf opened.Add)

        ' Checked before the harness disposes what is left: the main screen must do it itself.
        Assert.AreEqual({True, True, True, True}, opened.Select(Function(screen) screen.IsDisposed).ToArray(), "設定 (キャンセル, 保存), メール作成, 返信")
        Assert.IsTrue(main.Visible)
    End Sub

End Class
