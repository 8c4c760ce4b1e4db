' Handlers for buttons that type katakana and symbols. Each handler sets katakana IME mode on the
' field recorded in sw_nowfocus and focuses it, then injects key presses through
' win32api.keybd_event so the IME produces the character as if it were typed. The field choice
' depends on sw_nowfocus being kept current elsewhere: 1 is the recipient box, 2 the subject and 3
' the body. Every handler repeats the same three steps: the focus step, a press and release pair
' per key with flag &H2 marking the release, and a 10 ms pause.
Imports TKMP
Imports System.Net.Sockets
Imports System.Threading

Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    Private Sub ButtonEx102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx102.Click

        ' If sw_nowfocus is not 1, 2 or 3, focus and IME mode stay as they are, so the keys below
        ' go to whichever control has focus at that moment, possibly the clicked button itself.
        If (sw_nowfocus = 1) Then
            ' ImeMode is set before Focus so the IME is already in katakana when the field
            ' activates and the injected keys arrive.
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        ' Under romaji input, W followed by O composes を, which katakana mode shows as ヲ. Each key
        ' is pressed and released before the next one so the IME sees two separate strokes.
        win32api.keybd_event(Keys.W, 0, 0, 0)
        win32api.keybd_event(Keys.W, 0, &H2, 0)

        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, &H2, 0)

        ' keybd_event only queues the input. The UI thread is blocked for these 10 ms, and the
        ' queued key messages are handled after this handler returns to the message loop.
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx101.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        ' N is sent twice because romaji input needs NN to commit ン unambiguously. A single N
        ' would leave the IME waiting for the next key to decide.
        win32api.keybd_event(Keys.N, 0, 0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)

        win32api.keybd_event(Keys.N, 0, 0, 0)
        win32api.keybd_event(Keys.N, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx100.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        ' This is a single unshifted key, so the character it yields depends on the keyboard
        ' layout and the IME, not on this code.
        win32api.keybd_event(Keys.OemQuestion, 0, 0, 0)
        win32api.keybd_event(Keys.OemQuestion, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx99.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        ' Shift goes down first and comes up last so Oem7 is read as shifted. If the final release
        ' were dropped, Shift would stay logically held for later typing.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, &H2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub


    Private Sub ButtonEx98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx98.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        ' This follows the same one-key pattern as the other symbol handlers, here for the Oem4
        ' key.
        win32api.keybd_event(Keys.Oem4, 0, 0, 0)
        win32api.keybd_event(Keys.Oem4, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx97.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        win32api.keybd_event(Keys.Oem6, 0, 0, 0)
        win32api.keybd_event(Keys.Oem6, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx96.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        win32api.keybd_event(Keys.OemMinus, 0, 0, 0)
        win32api.keybd_event(Keys.OemMinus, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Button numbers do not follow the handler order. Each Handles clause, not the name, decides
    ''' which button sends which key.
    ''' </summary>
    Private Sub ButtonEx67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx67.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        win32api.keybd_event(Keys.Oemcomma, 0, 0, 0)
        win32api.keybd_event(Keys.Oemcomma, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub

    Private Sub ButtonEx66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx66.Click

        If (sw_nowfocus = 1) Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf (sw_nowfocus = 2) Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf (sw_nowfocus = 3) Then
            textBody.ImeMode = Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If

        win32api.keybd_event(Keys.OemPeriod, 0, 0, 0)
        win32api.keybd_event(Keys.OemPeriod, 0, &H2, 0)

        System.Threading.Thread.Sleep(10)

    End Sub

End Class
