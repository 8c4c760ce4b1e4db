Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

#Region "▼ひらがなボタン"
    ''' <summary>
    ''' Types the keys S then E into the box recorded in sw_nowfocus, for the input method to
    ''' convert.
    ''' </summary>
    Private Sub ButtonEx32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx32.Click
        ' Clicking the button takes focus away from the text box, so the recorded box gets focus
        ' back before any key is sent. Keystrokes made with keybd_event go to whatever control
        ' holds focus. With no match here, they go to the button or to whichever control has
        ' focus.
        If sw_nowfocus = 1 Then
            ' The input method is switched on before Focus, so the box already has it on when the
            ' keys reach it. Without this, the keys could arrive as plain letters instead of being
            ' converted.
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            ' sw_nowfocus 1 means the To box, 2 the subject box and 3 the body box. The label
            ' handlers and Load set this value, and no handler in this region changes it.
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            ' Each branch touches only its own box, so the ImeMode of the other two boxes is left
            ' as it was.
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            ' Focus returns a success flag that is ignored here. If the box cannot take focus, the
            ' keys below are still sent.
            textBody.Focus()
        End If
        ' Consonant key first, then vowel key, each pressed and released before the next one.
        ' Swapping the pairs would type a different sequence.
        win32api.keybd_event(Keys.S, 0, &H0, 0)
        ' Flag &H2 is the key-up flag, and &H0 on the line above is key-down. A press without its
        ' release would leave the key held down for later input.
        win32api.keybd_event(Keys.S, 0, &H2, 0)
        ' The 10 ms pause after each key blocks the UI thread. The keys are queued and reach the
        ' text box only after this handler returns.
        Threading.Thread.Sleep(10)
        ' Under romaji input, the lone S waits in the input method's composition, and the E that
        ' follows completes the syllable se.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        ' The zero second argument leaves the scan code unset and the zero last argument passes no
        ' extra info, so only the virtual-key code and the flag vary from call to call.
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        ' Each click sends four key events in all and blocks the UI thread for about 20 ms. Two
        ' clicks in a row send S, E, S, E.
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types S then O (&amp;H4F) into the recorded box, with the same focus, input-method and
    ''' key-up steps as the S-E button.
    ''' </summary>
    Private Sub ButtonEx31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx31.Click
        ' The target box is read afresh on every click. A label click between two presses
        ' therefore moves the second syllable into the newly chosen box.
        If sw_nowfocus = 1 Then
            ' ImeMode is assigned on every click rather than once, so a box whose input method was
            ' turned off since the last press is switched back on first. The brackets around On
            ' are needed because On is a Visual Basic keyword.
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.S, 0, &H0, 0)
        win32api.keybd_event(Keys.S, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' Only this vowel pair differs from the S-E button. After S it makes the romaji pair so.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types Z (&amp;H5A) then A (&amp;H41) into the recorded box.
    ''' </summary>
    Private Sub ButtonEx30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx30.Click
        ' First of the Z group, which runs from ButtonEx30 down to ButtonEx26 with the vowel
        ' stepping A, I, U, E, O as the number falls. The other four repeat this body with only
        ' the vowel lines changed.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        ' Every handler in this region sends exactly one consonant and one vowel, so each click
        ' adds one whole romaji pair.
        win32api.keybd_event(Keys.Z, 0, &H0, 0)
        win32api.keybd_event(Keys.Z, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after Z gives the pair za.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types Z then I (&amp;H49) into the recorded box.
    ''' </summary>
    Private Sub ButtonEx29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx29.Click
        ' The three branches differ only in which box they use. Each one sets ImeMode before
        ' Focus, so the order holds whichever box is the target.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        ' The Z press and release are the same as in ButtonEx30, line for line.
        win32api.keybd_event(Keys.Z, 0, &H0, 0)
        win32api.keybd_event(Keys.Z, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types Z then U (&amp;H55) into the recorded box.
    ''' </summary>
    Private Sub ButtonEx28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx28.Click
        ' ImeMode stays On for this box after the click, so later typing on the physical keyboard
        ' into the same box also goes through the input method.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.Z, 0, &H0, 0)
        win32api.keybd_event(Keys.Z, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' U after Z gives the pair zu.
        win32api.keybd_event(Keys.U, 0, &H0, 0)
        win32api.keybd_event(Keys.U, 0, &H2, 0)
        ' Because of the two pauses, the handler returns at least 20 ms after it starts, and the
        ' UI thread handles no other messages in that time.
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types Z then E into the recorded box.
    ''' </summary>
    Private Sub ButtonEx27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx27.Click
        ' When sw_nowfocus is outside 1 to 3, this click changes no box's ImeMode.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.Z, 0, &H0, 0)
        win32api.keybd_event(Keys.Z, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' E after Z gives ze. These two E lines are the same as the last pair in ButtonEx32.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types Z then O into the recorded box.
    ''' </summary>
    Private Sub ButtonEx26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx26.Click
        ' The box-selection block is copied unchanged into every handler here, so a new target box
        ' would need a new branch in each of them.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.Z, 0, &H0, 0)
        win32api.keybd_event(Keys.Z, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' O after Z gives zo, which ends the Z group.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types T (&amp;H54) then A into the recorded box. The T buttons run from here through
    ''' ButtonEx41, with button numbers counting down as the vowel moves from A to O.
    ''' </summary>
    Private Sub ButtonEx45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx45.Click
        ' The focus block is the same as in the S and Z buttons, so only the two key pairs below
        ' set this button apart.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        ' T is pressed and released before A goes down, so the two keys are never held at the same
        ' time.
        win32api.keybd_event(Keys.T, 0, &H0, 0)
        win32api.keybd_event(Keys.T, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after T gives the pair ta.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx44.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.T, 0, &H0, 0)
        win32api.keybd_event(Keys.T, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types T then U into the recorded box.
    ''' </summary>
    Private Sub ButtonEx43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx43.Click
        ' Each click re-selects the box from sw_nowfocus, so the T-U pair lands in the same box as
        ' the previous syllable unless the target was changed in between.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.T, 0, &H0, 0)
        win32api.keybd_event(Keys.T, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' U after T gives tu.
        win32api.keybd_event(Keys.U, 0, &H0, 0)
        win32api.keybd_event(Keys.U, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types T then E into the recorded box.
    ''' </summary>
    Private Sub ButtonEx42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx42.Click
        ' Between clicks, the only state that carries over is sw_nowfocus and the ImeMode of the
        ' boxes, so these buttons can be pressed in any order.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.T, 0, &H0, 0)
        win32api.keybd_event(Keys.T, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' E after T gives te.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types T then O into the recorded box.
    ''' </summary>
    Private Sub ButtonEx41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx41.Click
        ' Last of the T group. The D group continues the same countdown, starting at ButtonEx40.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.T, 0, &H0, 0)
        win32api.keybd_event(Keys.T, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' O after T gives to.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types D (&amp;H44) then A into the recorded box.
    ''' </summary>
    Private Sub ButtonEx40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx40.Click
        ' First of the D group, ButtonEx40 down to ButtonEx36, laid out like the T group with D as
        ' the consonant.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        ' D replaces T, and the rest of the handler matches ButtonEx45.
        win32api.keybd_event(Keys.D, 0, &H0, 0)
        win32api.keybd_event(Keys.D, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after D gives da.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    Private Sub ButtonEx39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx39.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D, 0, &H0, 0)
        win32api.keybd_event(Keys.D, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types D then U into the recorded box.
    ''' </summary>
    Private Sub ButtonEx38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx38.Click
        ' Pressing this button while the target box has no input method leaves D and U in the box
        ' as plain letters, so this handler sets ImeMode On first.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D, 0, &H0, 0)
        win32api.keybd_event(Keys.D, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' U after D gives du.
        win32api.keybd_event(Keys.U, 0, &H0, 0)
        win32api.keybd_event(Keys.U, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types D then E into the recorded box.
    ''' </summary>
    Private Sub ButtonEx37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx37.Click
        ' Keys.D and Keys.E are Windows Forms key values that equal the Windows virtual-key codes
        ' for those letters, so they can be passed straight to keybd_event.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D, 0, &H0, 0)
        win32api.keybd_event(Keys.D, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' E after D gives de.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types D then O into the recorded box.
    ''' </summary>
    Private Sub ButtonEx36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx36.Click
        ' Last of the D group. The N group comes next and starts at ButtonEx55, so the button
        ' numbers do not follow the order of the handlers in this region.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.D, 0, &H0, 0)
        win32api.keybd_event(Keys.D, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' O after D gives do.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types N (&amp;H4E) then A into the recorded box. With only two keys, each press adds a fixed
    ''' pair of letters. A single trailing N is never sent on its own by these buttons.
    ''' </summary>
    Private Sub ButtonEx55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx55.Click
        ' First of the N group, ButtonEx55 down to ButtonEx51, with the vowels A, I, U, E, O as
        ' the number falls.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.N, 0, &H0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after N gives na.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    Private Sub ButtonEx54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx54.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.N, 0, &H0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types N then U into the recorded box.
    ''' </summary>
    Private Sub ButtonEx53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx53.Click
        ' As in the other handlers, the box is chosen before any key is sent, because keybd_event
        ' delivers keys to the control that holds focus when they are processed.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.N, 0, &H0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' U after N gives nu.
        win32api.keybd_event(Keys.U, 0, &H0, 0)
        win32api.keybd_event(Keys.U, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types N then E into the recorded box.
    ''' </summary>
    Private Sub ButtonEx52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx52.Click
        ' The two key pairs are sent in a fixed order with a pause after each pair. Putting the
        ' vowel first would produce a different romaji sequence.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.N, 0, &H0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' E after N gives ne.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types N then O into the recorded box.
    ''' </summary>
    Private Sub ButtonEx51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx51.Click
        ' The three branches test sw_nowfocus in the order 1, 2, 3, and at most one of them runs
        ' per click.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.N, 0, &H0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' O after N gives no, which ends the N group.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types H (&amp;H48) then A into the recorded box.
    ''' </summary>
    Private Sub ButtonEx50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx50.Click
        ' First of the H group, ButtonEx50 down to ButtonEx46, with the vowels A to O as the
        ' number falls.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.H, 0, &H0, 0)
        win32api.keybd_event(Keys.H, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after H gives ha.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx49.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.H, 0, &H0, 0)
        win32api.keybd_event(Keys.H, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types H then U into the recorded box.
    ''' </summary>
    Private Sub ButtonEx48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx48.Click
        ' Focus is called even when the box already has it. The call then leaves focus in place,
        ' and the keys go to the same box.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.H, 0, &H0, 0)
        win32api.keybd_event(Keys.H, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' U after H gives hu.
        win32api.keybd_event(Keys.U, 0, &H0, 0)
        win32api.keybd_event(Keys.U, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types H then E into the recorded box.
    ''' </summary>
    Private Sub ButtonEx47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx47.Click
        ' No field is read or written here apart from sw_nowfocus, and the text boxes' contents
        ' change only through the keys sent below.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.H, 0, &H0, 0)
        win32api.keybd_event(Keys.H, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' E after H gives he.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types H then O into the recorded box.
    ''' </summary>
    Private Sub ButtonEx46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx46.Click
        ' Last of the H group. The B group follows and starts at ButtonEx65.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.H, 0, &H0, 0)
        win32api.keybd_event(Keys.H, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' O after H gives ho.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types B (&amp;H42) then A into the recorded box.
    ''' </summary>
    Private Sub ButtonEx65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx65.Click
        ' First of the B group, ButtonEx65 down to ButtonEx61, again with the vowels A to O as the
        ' number falls.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.B, 0, &H0, 0)
        win32api.keybd_event(Keys.B, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after B gives ba.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    Private Sub ButtonEx64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx64.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.B, 0, &H0, 0)
        win32api.keybd_event(Keys.B, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types B then U into the recorded box.
    ''' </summary>
    Private Sub ButtonEx63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx63.Click
        ' The consonant key is the only thing that changes between groups, so each group repeats
        ' the five vowel handlers with a new letter in its first key pair.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.B, 0, &H0, 0)
        win32api.keybd_event(Keys.B, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' U after B gives bu.
        win32api.keybd_event(Keys.U, 0, &H0, 0)
        win32api.keybd_event(Keys.U, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types B then E into the recorded box.
    ''' </summary>
    Private Sub ButtonEx62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx62.Click
        ' &H0 in the flag argument is key-down and has the same value as the plain 0 used by the
        ' editing-key buttons.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.B, 0, &H0, 0)
        win32api.keybd_event(Keys.B, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' E after B gives be.
        win32api.keybd_event(Keys.E, 0, &H0, 0)
        win32api.keybd_event(Keys.E, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Types B then O into the recorded box.
    ''' </summary>
    Private Sub ButtonEx61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx61.Click
        ' Last of the B group. The P handlers follow, starting at ButtonEx60.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.B, 0, &H0, 0)
        win32api.keybd_event(Keys.B, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' O after B gives bo.
        win32api.keybd_event(Keys.O, 0, &H0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Types P (&amp;H50) then A into the recorded box.
    ''' </summary>
    Private Sub ButtonEx60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx60.Click
        ' First of the P group, laid out like the B group. This region ends with ButtonEx59, the
        ' P-I button.
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.P, 0, &H0, 0)
        win32api.keybd_event(Keys.P, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        ' A after P gives pa.
        win32api.keybd_event(Keys.A, 0, &H0, 0)
        win32api.keybd_event(Keys.A, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx59.Click
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = Windows.Forms.ImeMode.[On]
            textBody.Focus()
        End If
        win32api.keybd_event(Keys.P, 0, &H0, 0)
        win32api.keybd_event(Keys.P, 0, &H2, 0)
        Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, &H0, 0)
        win32api.keybd_event(Keys.I, 0, &H2, 0)
        Threading.Thread.Sleep(10)
    End Sub
#End Region    'ひらがな


End Class
