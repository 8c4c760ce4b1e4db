' Implements an on-screen symbol and katakana keypad for the mail form: each button click puts
' keyboard focus back on the text field being edited and then synthesizes keystrokes so that field
' receives the character. The shared field sw_nowfocus picks the target: 1 for textToAddress, 2
' for textSubject, 3 for textBody. Any other value leaves focus and IME untouched, yet the
' keystrokes are still sent to whichever control holds focus. Before typing, each handler sets the
' target's ImeMode: Off for direct symbols, On for IME-interpreted punctuation, or Katakana for
' kana typed as romaji. Keystrokes go through win32api.keybd_event as a press with flags 0 and a
' release with flags 2, followed by a 10 ms sleep.
Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    Private Sub ButtonEx185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx185.Click
        ' Focus has to return to the text field before any keystroke is sent. Clicking this button
        ' gave focus to the button, and synthesized input is delivered to whichever control has
        ' focus. Without this branch the character would go to the button, not the field.
        If sw_nowfocus = 1 Then
            ' ImeMode is set before Focus, so the field is already in IME-off mode when it becomes
            ' active. The following key then arrives as a plain character rather than entering an
            ' IME composition.
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Keys.Multiply is the numeric keypad asterisk key, so this types '*' no matter how the
        ' main keyboard is laid out. Flags 0 presses the key and flags 2 releases it. Both calls
        ' are needed, or the key stays logically held down.
        win32api.keybd_event(Keys.Multiply, 0, 0, 0)
        win32api.keybd_event(Keys.Multiply, 0, 2, 0)
        ' The pause blocks the UI thread for 10 ms after the input is queued. The field processes
        ' the keystrokes once this handler returns to the message loop, so the character appears
        ' after the click handling finishes.
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx184.Click
        ' Same target selection as the asterisk key. sw_nowfocus must already name the field the
        ' user was editing before the button was clicked.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Keys.Add is the numeric keypad plus key, which gives '+' without a Shift press. The
        ' top-row plus on many layouts would need Shift and could differ by layout.
        win32api.keybd_event(Keys.Add, 0, 0, 0)
        win32api.keybd_event(Keys.Add, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx183.Click
        ' Every handler repeats the same three-way branch. Supporting a new text field means
        ' adding a case to each handler in this file.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Keys.Subtract is the keypad minus key, giving '-' with the IME off. ButtonEx88 sends the
        ' main-row OemMinus with the IME on instead.
        win32api.keybd_event(Keys.Subtract, 0, 0, 0)
        win32api.keybd_event(Keys.Subtract, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx182.Click
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift is pressed first and released last, wrapping the OemMinus press and release. If
        ' Shift were released before the character key, the unshifted character would be typed. If
        ' the Shift release were missing, Shift would stay logically down and affect the user's
        ' next real keystrokes. The exact character depends on the active keyboard layout.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.OemMinus, 0, 0, 0)
        win32api.keybd_event(Keys.OemMinus, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx209.Click
        ' Symbol keys that need Shift use the same IME-off setup as the unshifted ones. Only the
        ' keystroke sequence after the branch differs.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus the top-row 8 key. The resulting symbol comes from the active keyboard
        ' layout, not from this code, so changing layouts changes what this button types.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D8, 0, 0, 0)
        win32api.keybd_event(Keys.D8, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx204.Click
        ' Paired with ButtonEx209: same focus and IME handling, with the 9 key in place of 8.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus the top-row 9 key, released in reverse order of pressing. Nothing else is
        ' held, so the sequence is four events.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D9, 0, 0, 0)
        win32api.keybd_event(Keys.D9, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx208.Click
        ' Unshifted OEM keys below send a single press/release pair. The produced character is
        ' whatever the layout assigns to that physical key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Oem4 unshifted with the IME off. ButtonEx207 sends the same key with Shift, and
        ' ButtonEx90 sends it with the IME on, so three buttons share this physical key.
        win32api.keybd_event(Keys.Oem4, 0, 0, 0)
        win32api.keybd_event(Keys.Oem4, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx203.Click
        ' Same target handling. When sw_nowfocus is 0 or out of range, the keystrokes below still
        ' go to whatever has focus, which after a click is normally this button.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Oem6 unshifted, IME off. ButtonEx202 adds Shift to the same key, and ButtonEx89 sends it
        ' with the IME on.
        win32api.keybd_event(Keys.Oem6, 0, 0, 0)
        win32api.keybd_event(Keys.Oem6, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx222.Click
        ' This is the IME-off counterpart of the handlers further down that set ImeMode.On for the
        ' same keys.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Oem7 unshifted with the IME off. Its shifted form is sent both by ButtonEx224 with the
        ' IME off and by ButtonEx91 with the IME on.
        win32api.keybd_event(Keys.Oem7, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx221.Click
        ' Same focus selection before typing; the order of setting the mode and then focusing is
        ' the same as in every handler here.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Oemplus unshifted, IME off. This is a main-keyboard key, unlike Keys.Add on the keypad,
        ' so its character follows the layout.
        win32api.keybd_event(Keys.Oemplus, 0, 0, 0)
        win32api.keybd_event(Keys.Oemplus, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx216.Click
        ' Target selection as above. Only the key sent below distinguishes this button.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Oem1 unshifted with the IME off, as a single press and release.
        win32api.keybd_event(Keys.Oem1, 0, 0, 0)
        win32api.keybd_event(Keys.Oem1, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx220.Click
        ' IME off here, so the comma key reaches the field as the layout's direct character.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Oemcomma with the IME closed. ButtonEx87 sends the identical key with ImeMode.On, and
        ' ButtonEx206 adds Shift.
        win32api.keybd_event(Keys.Oemcomma, 0, 0, 0)
        win32api.keybd_event(Keys.Oemcomma, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx215.Click
        ' Same IME-off preparation as the comma button.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' OemPeriod with the IME closed. ButtonEx86 sends the same key with the IME on, and
        ' ButtonEx198 adds Shift.
        win32api.keybd_event(Keys.OemPeriod, 0, 0, 0)
        win32api.keybd_event(Keys.OemPeriod, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx226.Click
        ' IME off, then the shifted top-row key sequence below.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus the top-row 1 key, wrapped so Shift is held only while D1 is pressed and
        ' released.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D1, 0, 0, 0)
        win32api.keybd_event(Keys.D1, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx206.Click
        ' Same field selection; the shifted sequence below reuses the comma key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus the comma key. This differs from ButtonEx220 only by the surrounding Shift
        ' press and release.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oemcomma, 0, 0, 0)
        win32api.keybd_event(Keys.Oemcomma, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx198.Click
        ' Same field selection; the shifted sequence below reuses the period key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus the period key, wrapped the same way as the shifted comma.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.OemPeriod, 0, 0, 0)
        win32api.keybd_event(Keys.OemPeriod, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx207.Click
        ' IME off before the shifted bracket-position key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus Oem4, the shifted counterpart of ButtonEx208.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem4, 0, 0, 0)
        win32api.keybd_event(Keys.Oem4, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx202.Click
        ' IME off before the shifted Oem6 key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus Oem6, the shifted counterpart of ButtonEx203.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem6, 0, 0, 0)
        win32api.keybd_event(Keys.Oem6, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx225.Click
        ' IME off; the key below is only reachable with Shift.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus OemQuestion. No unshifted OemQuestion button appears among these handlers.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.OemQuestion, 0, 0, 0)
        win32api.keybd_event(Keys.OemQuestion, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx224.Click
        ' IME off. ButtonEx91 sends the same four events with the IME on, so ImeMode alone decides
        ' what the field receives.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus Oem7, released in reverse order.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx223.Click
        ' IME off before the shifted Oem5 key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus Oem5, the key that Keys names as a backslash/pipe position. The produced
        ' character still depends on the layout.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem5, 0, 0, 0)
        win32api.keybd_event(Keys.Oem5, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx217.Click
        ' IME off before the shifted Oem102 key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus Oem102, the extra key found on 102-key keyboards. What it types depends on
        ' the layout in use.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem102, 0, 0, 0)
        win32api.keybd_event(Keys.Oem102, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx219.Click
        ' IME off before the shifted Oemtilde key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If
        ' Shift plus Oemtilde, wrapped like the other shifted symbols.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oemtilde, 0, 0, 0)
        win32api.keybd_event(Keys.Oemtilde, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx88.Click
        ' From here the IME is switched on, not off. The same physical keys are then interpreted
        ' by the IME, and the character may stay in the IME's composition string until the user
        ' confirms it.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textBody.Focus()
        End If
        ' OemMinus unshifted with the IME on. With the IME off, the same key would reach the field
        ' directly, as the other minus-related buttons rely on.
        win32api.keybd_event(Keys.OemMinus, 0, 0, 0)
        win32api.keybd_event(Keys.OemMinus, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx87.Click
        ' IME on, as for the minus key above.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textBody.Focus()
        End If
        ' Oemcomma with the IME on. ButtonEx220 types the direct form of this key.
        win32api.keybd_event(Keys.Oemcomma, 0, 0, 0)
        win32api.keybd_event(Keys.Oemcomma, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx86.Click
        ' IME on before the period key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textBody.Focus()
        End If
        ' OemPeriod with the IME on, the IME-interpreted counterpart of ButtonEx215.
        win32api.keybd_event(Keys.OemPeriod, 0, 0, 0)
        win32api.keybd_event(Keys.OemPeriod, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx90.Click
        ' IME on before the Oem4 key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textBody.Focus()
        End If
        ' Oem4 with the IME on, alongside ButtonEx208 (IME off) and ButtonEx207 (shifted).
        win32api.keybd_event(Keys.Oem4, 0, 0, 0)
        win32api.keybd_event(Keys.Oem4, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx89.Click
        ' IME on before the Oem6 key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textBody.Focus()
        End If
        ' Oem6 with the IME on, the IME-interpreted counterpart of ButtonEx203.
        win32api.keybd_event(Keys.Oem6, 0, 0, 0)
        win32api.keybd_event(Keys.Oem6, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx91.Click
        ' IME on; this is the only shifted sequence sent with ImeMode.On in this file.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.On
            Me.textBody.Focus()
        End If
        ' Shift plus Oem7 with the IME on. The key events are identical to ButtonEx224, so any
        ' difference in the result comes from the IME state set above.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx181.Click
        ' ImeMode.Katakana opens the IME in katakana conversion. Letter keys are then turned into
        ' katakana rather than typed as Latin letters, assuming romaji input.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' A single A under romaji katakana input gives ア. The vowel alone completes the kana, so
        ' no second key is needed.
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx180.Click
        ' Same katakana preparation; each vowel button differs only in its letter.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx179.Click
        ' Katakana mode is set again on each click, so a field left in another mode by a symbol
        ' button is switched back before the letter arrives.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' U gives ウ under romaji katakana input.
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx178.Click
        ' Katakana mode and focus, as for the other vowels.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' E gives エ under romaji katakana input.
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx177.Click
        ' Katakana mode and focus for the last full-size vowel.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' O gives オ under romaji katakana input.
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx176.Click
        ' Small-kana buttons use the same katakana setup but send two letters.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' Under romaji input, X before a vowel selects the small kana, so X then A gives ァ. The
        ' order matters: sending A first would commit ア and leave X pending. Each letter is fully
        ' released before the next is pressed.
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx175.Click
        ' Katakana setup for the small I.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx174.Click
        ' Katakana setup for the small U.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' X then U gives the small ゥ.
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx173.Click
        ' Katakana setup for the small E.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' X then E gives the small ェ.
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx172.Click
        ' Katakana setup for the small O, the last of the small-vowel buttons.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textBody.Focus()
        End If
        ' X then O gives the small ォ. As with the other two-key buttons, the IME must still be in
        ' romaji katakana mode when both letters arrive, which the ImeMode setting above provides.
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        Threading.Thread.Sleep(10)

    End Sub

End Class
