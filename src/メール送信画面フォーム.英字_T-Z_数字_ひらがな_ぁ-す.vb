Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

#Region "キーボードボタン"

    ''' <summary>
    ''' Types t, or T while sw_bigalpha is True, into the field chosen by sw_nowfocus. The handlers
    ''' below for U to Z follow the same steps with their own key.
    ''' </summary>
    Private Sub ButtonEx250_Click(sender As Object, e As EventArgs) Handles ButtonEx250.Click
        ' sw_nowfocus picks the target field: 1 is the address box, 2 the subject box and 3 the
        ' body box. The checks run in order and the first match wins. For any other value no
        ' branch runs, so no input-method setting changes and no focus moves. The key events below
        ' are still sent, and they go to whichever control holds focus at that moment.
        If sw_nowfocus = 1 Then
            ' The input method is turned off first so the letter arrives as a plain character and
            ' does not start a Japanese composition. The setting stays on the field after the
            ' click, so later typing on a real keyboard in that field keeps it.
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            ' Focus has to be back on the field before the key is sent, because synthesized
            ' keystrokes go to whichever control has focus, not to a chosen window.
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            ' These are the same two steps as for the address box, applied to the subject box. The
            ' Off setting likewise stays on this box after the click, so each field keeps the last
            ' mode a keyboard button gave it.
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            ' The body box gets the same treatment. Which branch runs depends on sw_nowfocus
            ' alone, not on which control held focus before the click.
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        ' sw_bigalpha is read fresh on every click, so changing it between clicks changes the case
        ' of the very next letter. This handler never writes it, so capitals continue until other
        ' code sets it back to False.
        If sw_bigalpha = False Then
            ' Key-down (flag 0) and then key-up (flag 2) for the same virtual key. Without the
            ' key-up, Windows treats the key as still pressed.
            win32api.keybd_event(Keys.T, 0, 0, 0)
            ' The 2 passed as the third argument is the same key-up flag that the katakana buttons
            ' write as &H2. Only the flags 0 and 2 appear in these handlers, so every key sent is
            ' either a plain press or a plain release.
            win32api.keybd_event(Keys.T, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            ' Keys.ShiftKey is the virtual-key code of Shift. Keys.Shift is a modifier flag above
            ' the byte range and names no key. The resulting case also follows Caps Lock: with
            ' Caps Lock on, the shifted press gives lower case.
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            ' Worked case: with sw_nowfocus = 2 and sw_bigalpha True, the subject box gets Off and
            ' focus. Then Shift goes down, T goes down, T comes up and Shift comes up. The subject
            ' box receives "T" when Caps Lock is off.
            win32api.keybd_event(Keys.T, 0, 0, 0)
            win32api.keybd_event(Keys.T, 0, 2, 0)
            ' Shift is released last, after the letter's key-up. If it stayed down, later
            ' keystrokes would come out shifted until Shift is pressed and released again.
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        ' This pause blocks the UI thread. The injected keys are read by this form's message loop
        ' only after the handler returns, so the pause does not wait for the character to appear
        ' in the field.
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx249 types u or U. Its steps match ButtonEx250 one for one and only the virtual key
    ''' differs. A change to the shared sequence, such as the field choice, the Shift handling or
    ''' the pause, has to be made in each letter handler separately.
    ''' </summary>
    Private Sub ButtonEx249_Click(sender As Object, e As EventArgs) Handles ButtonEx249.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        ' The lower-case branch sends a single press and release of Keys.U and leaves Shift
        ' untouched. The result is u, unless Caps Lock or a physically held Shift key changes the
        ' case.
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.U, 0, 0, 0)
            win32api.keybd_event(Keys.U, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            ' Shift wraps the U pair in the same order as in ButtonEx250. Keeping the letter's
            ' press and release inside the Shift press and release is what produces the capital.
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.U, 0, 0, 0)
            win32api.keybd_event(Keys.U, 0, 2, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx248 types v or V. The letter buttons count down by one as the letter counts up, so
    ''' the number is 250 minus the letter's distance from T. V is two letters past T, which gives
    ''' 248.
    ''' </summary>
    Private Sub ButtonEx248_Click(sender As Object, e As EventArgs) Handles ButtonEx248.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.V, 0, 0, 0)
            win32api.keybd_event(Keys.V, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.V, 0, 0, 0)
            win32api.keybd_event(Keys.V, 0, 2, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx247 sends Keys.W on its own with the input method off, so it types the letter
    ''' itself. The katakana buttons also send Keys.W, but they first switch the field to katakana
    ''' and follow it with a second key as one syllable.
    ''' </summary>
    Private Sub ButtonEx247_Click(sender As Object, e As EventArgs) Handles ButtonEx247.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.W, 0, 0, 0)
            win32api.keybd_event(Keys.W, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.W, 0, 0, 0)
            win32api.keybd_event(Keys.W, 0, 2, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Keys.X is also the first key of the small-vowel syllable buttons. Here the input method is
    ''' Off, so it stays the single letter x and does not start a composition.
    ''' </summary>
    Private Sub ButtonEx246_Click(sender As Object, e As EventArgs) Handles ButtonEx246.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.X, 0, 0, 0)
            win32api.keybd_event(Keys.X, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.X, 0, 0, 0)
            win32api.keybd_event(Keys.X, 0, 2, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx245 types y or Y. By the countdown rule it sits five letters past T: 250 minus 5
    ''' gives 245.
    ''' </summary>
    Private Sub ButtonEx245_Click(sender As Object, e As EventArgs) Handles ButtonEx245.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.Y, 0, 0, 0)
            win32api.keybd_event(Keys.Y, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.Y, 0, 0, 0)
            win32api.keybd_event(Keys.Y, 0, 2, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx244 types z or Z and closes the letter run: 250 minus 6 gives 244.
    ''' </summary>
    Private Sub ButtonEx244_Click(sender As Object, e As EventArgs) Handles ButtonEx244.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        ' This is the lower-case pair for Z. As in every letter handler, no pause separates the
        ' press from the release, so the two events are queued back to back.
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.Z, 0, 0, 0)
            win32api.keybd_event(Keys.Z, 0, 2, 0)
        ElseIf sw_bigalpha = True Then
            ' Shift goes down before Z and comes up after Z's release, the same nesting used for T
            ' to Y.
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.Z, 0, 0, 0)
            win32api.keybd_event(Keys.Z, 0, 2, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        End If
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Digit buttons count down as the digit counts up: ButtonEx196 types 0 and ButtonEx187 types
    ''' 9. They ignore sw_bigalpha, so digits are never sent with Shift.
    ''' </summary>
    Private Sub ButtonEx196_Click(sender As Object, e As EventArgs) Handles ButtonEx196.Click
        ' The digit handlers choose the field with the same three-way test as the letters. An
        ' unmatched sw_nowfocus again sends the digit to whatever holds focus.
        If sw_nowfocus = 1 Then
            ' Digits also switch the input method off. The digit key then reaches the field
            ' directly instead of being read as input for a Japanese composition.
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        ' Keys.D0 to Keys.D9 are the digit keys on the main row, not the numeric keypad.
        win32api.keybd_event(Keys.D0, 0, 0, 0)
        ' The digit handlers have no sw_bigalpha branch, so a digit is one press and release, with
        ' no Shift key wrapped around it.
        win32api.keybd_event(Keys.D0, 0, 2, 0)
        ' The same 10 ms pause ends each digit handler, which keeps the digit buttons' timing in
        ' line with the letter buttons.
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx195 types 1. The digit buttons follow the rule 196 minus the digit, so 196 minus 1
    ''' gives 195.
    ''' </summary>
    Private Sub ButtonEx195_Click(sender As Object, e As EventArgs) Handles ButtonEx195.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D1, 0, 0, 0)
        win32api.keybd_event(Keys.D1, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx194 types 2, because 196 minus 2 is 194.
    ''' </summary>
    Private Sub ButtonEx194_Click(sender As Object, e As EventArgs) Handles ButtonEx194.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D2, 0, 0, 0)
        win32api.keybd_event(Keys.D2, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx193_Click(sender As Object, e As EventArgs) Handles ButtonEx193.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D3, 0, 0, 0)
        win32api.keybd_event(Keys.D3, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx192 types 4, because 196 minus 4 is 192.
    ''' </summary>
    Private Sub ButtonEx192_Click(sender As Object, e As EventArgs) Handles ButtonEx192.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D4, 0, 0, 0)
        win32api.keybd_event(Keys.D4, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx191 types 5, because 196 minus 5 is 191.
    ''' </summary>
    Private Sub ButtonEx191_Click(sender As Object, e As EventArgs) Handles ButtonEx191.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D5, 0, 0, 0)
        win32api.keybd_event(Keys.D5, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx190_Click(sender As Object, e As EventArgs) Handles ButtonEx190.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D6, 0, 0, 0)
        win32api.keybd_event(Keys.D6, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx189 types 7, because 196 minus 7 is 189.
    ''' </summary>
    Private Sub ButtonEx189_Click(sender As Object, e As EventArgs) Handles ButtonEx189.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D7, 0, 0, 0)
        win32api.keybd_event(Keys.D7, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx188_Click(sender As Object, e As EventArgs) Handles ButtonEx188.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D8, 0, 0, 0)
        win32api.keybd_event(Keys.D8, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx187 is the last digit button and types 9. Keys.D0 to Keys.D9 are consecutive values,
    ''' so each handler's key is Keys.D0 plus 196 minus the button number. For example, 196 minus
    ''' 187 is 9, which gives Keys.D9.
    ''' </summary>
    Private Sub ButtonEx187_Click(sender As Object, e As EventArgs) Handles ButtonEx187.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Off
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.Off
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D9, 0, 0, 0)
        win32api.keybd_event(Keys.D9, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Syllable buttons turn the input method on and type the syllable as two romaji keys. Here the
    ''' keys are x followed by a vowel, which romaji input turns into the small form of that vowel.
    ''' ButtonEx15 to ButtonEx11 cover a, i, u, e and o.
    ''' </summary>
    Private Sub ButtonEx15_Click(sender As Object, e As EventArgs) Handles ButtonEx15.Click
        ' The syllable handlers choose the target field with the same sw_nowfocus test as the
        ' letter and digit buttons.
        If sw_nowfocus = 1 Then
            ' The input method must be on before the keys arrive, or the two letters would land in
            ' the field as plain Latin text.
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            ' ImeMode.On opens the input method without naming a conversion mode. The Katakana
            ' setting in the other keyboard buttons does name one, so a syllable typed here comes
            ' out in whatever kana mode the input method currently holds.
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        ' The two keys make up one romaji pair. With the input method on they stay in the open
        ' composition, and nothing in these handlers commits or converts it.
        win32api.keybd_event(Keys.X, 0, 0, 0)
        ' Keys.X is released before Keys.A is pressed, so the input method sees two separate
        ' strokes in the order x, a, not two overlapping keys.
        win32api.keybd_event(Keys.X, 0, 2, 0)
        ' A pause separates the consonant from the vowel, the same as after each single key in the
        ' letter and digit buttons.
        System.Threading.Thread.Sleep(10)
        ' With romaji input, x followed by a composes the small a. Reversing the two keys would
        ' instead give a full-size a followed by a lone x that waits for a vowel.
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx14 sends x then i. The syllable buttons number 15 down to 11 across the vowels a, i,
    ''' u, e, o, so each button's vowel is fixed by its place in that run.
    ''' </summary>
    Private Sub ButtonEx14_Click(sender As Object, e As EventArgs) Handles ButtonEx14.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx13 sends x then u, the third vowel, so it is 15 minus 2.
    ''' </summary>
    Private Sub ButtonEx13_Click(sender As Object, e As EventArgs) Handles ButtonEx13.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx12 sends x then e, the fourth vowel.
    ''' </summary>
    Private Sub ButtonEx12_Click(sender As Object, e As EventArgs) Handles ButtonEx12.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx11 sends x then o and ends the small-vowel run. The consonant press, pause and vowel
    ''' press match those of the four buttons above.
    ''' </summary>
    Private Sub ButtonEx11_Click(sender As Object, e As EventArgs) Handles ButtonEx11.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx25 to ButtonEx21 type k followed by a, i, u, e and o, with the same focus and
    ''' input-method steps as the x buttons.
    ''' </summary>
    Private Sub ButtonEx25_Click(sender As Object, e As EventArgs) Handles ButtonEx25.Click
        ' The k row starts here and counts down from 25 over the vowels a, i, u, e, o. The field
        ' choice and the input-method setting are repeated in each handler, not shared.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        ' With romaji input, k followed by a composes ka. The consonant on its own stays pending
        ' in the composition until a vowel key arrives.
        win32api.keybd_event(Keys.K, 0, 0, 0)
        win32api.keybd_event(Keys.K, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx24 sends k then i, so it is 25 minus 1 for the second vowel.
    ''' </summary>
    Private Sub ButtonEx24_Click(sender As Object, e As EventArgs) Handles ButtonEx24.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.K, 0, 0, 0)
        win32api.keybd_event(Keys.K, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' ButtonEx23 sends k then u, the third vowel in the row.
    ''' </summary>
    Private Sub ButtonEx23_Click(sender As Object, e As EventArgs) Handles ButtonEx23.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.K, 0, 0, 0)
        win32api.keybd_event(Keys.K, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' ButtonEx22 sends k then e.
    ''' </summary>
    Private Sub ButtonEx22_Click(sender As Object, e As EventArgs) Handles ButtonEx22.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.K, 0, 0, 0)
        win32api.keybd_event(Keys.K, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx21 sends k then o and is the last button of the k row.
    ''' </summary>
    Private Sub ButtonEx21_Click(sender As Object, e As EventArgs) Handles ButtonEx21.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.K, 0, 0, 0)
        win32api.keybd_event(Keys.K, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx20 to ButtonEx16 type g followed by a, i, u, e and o.
    ''' </summary>
    Private Sub ButtonEx20_Click(sender As Object, e As EventArgs) Handles ButtonEx20.Click
        ' The g row counts down from 20 in the same vowel order. With romaji input, g followed by
        ' a vowel composes the voiced syllable, for example ga.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.G, 0, 0, 0)
        win32api.keybd_event(Keys.G, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx19 sends g then i, so it is 20 minus 1.
    ''' </summary>
    Private Sub ButtonEx19_Click(sender As Object, e As EventArgs) Handles ButtonEx19.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.G, 0, 0, 0)
        win32api.keybd_event(Keys.G, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' ButtonEx18 sends g then u.
    ''' </summary>
    Private Sub ButtonEx18_Click(sender As Object, e As EventArgs) Handles ButtonEx18.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.G, 0, 0, 0)
        win32api.keybd_event(Keys.G, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' ButtonEx17 sends g then e.
    ''' </summary>
    Private Sub ButtonEx17_Click(sender As Object, e As EventArgs) Handles ButtonEx17.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.G, 0, 0, 0)
        win32api.keybd_event(Keys.G, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx16 sends g then o and closes the g row.
    ''' </summary>
    Private Sub ButtonEx16_Click(sender As Object, e As EventArgs) Handles ButtonEx16.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.G, 0, 0, 0)
        win32api.keybd_event(Keys.G, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx35 to ButtonEx33 type s followed by a, i and u.
    ''' </summary>
    Private Sub ButtonEx35_Click(sender As Object, e As EventArgs) Handles ButtonEx35.Click
        ' The s row here has three handlers, 35 to 33, for the vowels a, i and u. Each one repeats
        ' the same field choice and ImeMode.On step.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.S, 0, 0, 0)
        win32api.keybd_event(Keys.S, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx34_Click(sender As Object, e As EventArgs) Handles ButtonEx34.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        ' With romaji input, s followed by i composes the same syllable as typing shi, so this
        ' button needs only two keys.
        win32api.keybd_event(Keys.S, 0, 0, 0)
        win32api.keybd_event(Keys.S, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx33_Click(sender As Object, e As EventArgs) Handles ButtonEx33.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.On
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.On
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.On
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.S, 0, 0, 0)
        win32api.keybd_event(Keys.S, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        ' Keys.U completes su, the last syllable this file types. Like the others, it is left in
        ' the open composition.
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

#End Region

End Class
