' Types one katakana syllable per button click into the mail form's address, subject or body box
' by sending synthetic keystrokes instead of setting the Text property. Each handler reads the
' shared field sw_nowfocus, where 1 means the address box, 2 the subject box and 3 the body box.
' It sets that box's ImeMode to Katakana, gives the box focus, and then injects romaji key presses
' and releases through keybd_event so the IME composes the kana inside the box. The handlers here
' cover the ハ, バ, パ, マ, ヤ, ラ and ワ rows, plus small ャ, ュ, ョ, ヮ and ッ. Other code of this form must
' keep sw_nowfocus current before any of these buttons is clicked.
Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    '現在フォーカスがあたっているテキストボックス Ver0.57

    '70音入力ボタンクリック ハ Ver0.57
    Private Sub ButtonEx136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx136.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            ' ImeMode is set before Focus so that katakana mode is already in effect when the box
            ' takes focus, and the romaji typed below is composed as katakana.
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            ' Focus is needed because keybd_event feeds the system input queue, and that queue
            ' delivers keys to whichever control holds focus when they are read, not to a control
            ' named in the call.
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            ' Value 2 routes to the subject box. A value other than 1, 2 or 3 matches no branch,
            ' so no box is refocused and the keystrokes below still go to whatever control has
            ' focus.
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            ' The fully qualified System.Windows.Forms.ImeMode here is the same enum as the
            ' shorter Windows.Forms.ImeMode used in the other two branches.
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' In the keybd_event calls above, flag 0 is key down and 2 (KEYEVENTF_KEYUP) is key up, so
        ' each letter is a full press and release; H then A under romaji input composes ハ. The 10
        ' ms Sleep blocks the UI thread without pumping messages, so the injected keys are handled
        ' by the message loop only after this handler returns.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ヒ by sending H then I, to the box chosen by sw_nowfocus in the same way as the ハ
    ''' handler.
    ''' </summary>
    Private Sub ButtonEx135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx135.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            ' ImeMode is reapplied on every click, so if the user changed the box's mode between
            ' clicks, it is reset to Katakana before the keys arrive.
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces フ from H then U; only the vowel key differs from the ハ and ヒ handlers.
    ''' </summary>
    Private Sub ButtonEx134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx134.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            ' Only the box that matches sw_nowfocus is changed; the other two boxes keep whatever
            ' ImeMode they already had.
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ヘ from H then E.
    ''' </summary>
    Private Sub ButtonEx133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx133.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ホ from H then O, which completes the ハ row.
    ''' </summary>
    Private Sub ButtonEx132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx132.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' No Enter key is sent, so the kana stays in the IME's open composition until the user
        ' confirms it, and later clicks add to that same composition.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' The voiced row begins here. B replaces H as the consonant key, so B then A composes バ.
    ''' </summary>
    Private Sub ButtonEx131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx131.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ビ from B then I.
    ''' </summary>
    Private Sub ButtonEx130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx130.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        ' The pause comes after all four key events, so the last key up is already queued when the
        ' thread sleeps.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ブ from B then U.
    ''' </summary>
    Private Sub ButtonEx129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx129.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ベ from B then E.
    ''' </summary>
    Private Sub ButtonEx128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx128.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ボ from B then O, which completes the voiced row.
    ''' </summary>
    Private Sub ButtonEx127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx127.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' The half-voiced row uses P as the consonant key, so P then A composes パ.
    ''' </summary>
    Private Sub ButtonEx126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx126.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' Changing only the two letter keys in such a handler changes the kana produced; the focus
        ' logic above does not depend on which kana is sent.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ピ from P then I.
    ''' </summary>
    Private Sub ButtonEx125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx125.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces プ from P then U.
    ''' </summary>
    Private Sub ButtonEx124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx124.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ペ from P then E.
    ''' </summary>
    Private Sub ButtonEx123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx123.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ポ from P then O, which completes the half-voiced row.
    ''' </summary>
    Private Sub ButtonEx122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx122.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' The マ row uses M as the consonant key, so M then A composes マ.
    ''' </summary>
    Private Sub ButtonEx121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx121.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ミ from M then I.
    ''' </summary>
    Private Sub ButtonEx120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx120.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ム from M then U.
    ''' </summary>
    Private Sub ButtonEx119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx119.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces メ from M then E.
    ''' </summary>
    Private Sub ButtonEx118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx118.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces モ from M then O, which completes the マ row.
    ''' </summary>
    Private Sub ButtonEx117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx117.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' The ヤ row uses Y as the consonant key, so Y then A composes ヤ. The row has only three kana,
    ''' so the handlers go straight from ヤ to ユ.
    ''' </summary>
    Private Sub ButtonEx116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx116.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ユ from Y then U.
    ''' </summary>
    Private Sub ButtonEx115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx115.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ヨ from Y then O.
    ''' </summary>
    Private Sub ButtonEx114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx114.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Sends three keys: X, Y, A. The leading X is the romaji IME prefix for small kana, so XYA
    ''' composes small ャ; without the X the result would be full-size ヤ, as in the ButtonEx116
    ''' handler.
    ''' </summary>
    Private Sub ButtonEx113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx113.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.X, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.X, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' Each of the three keys is pressed and released in turn, six keybd_event calls in all,
        ' before the single 10 ms pause.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces small ュ from X, Y, U; it follows the same three-key pattern as the small ャ handler.
    ''' </summary>
    Private Sub ButtonEx112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx112.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.X, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.X, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces small ョ from X, Y, O.
    ''' </summary>
    Private Sub ButtonEx111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx111.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.X, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.X, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.Y, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces small ヮ from X, W, A, which uses the same X prefix with the W consonant.
    ''' </summary>
    Private Sub ButtonEx110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx110.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.X, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.X, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.W, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.W, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces a standalone small ッ from X, T, U. Because of this, a user can insert ッ directly
    ''' without typing a doubled consonant.
    ''' </summary>
    Private Sub ButtonEx109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx109.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.X, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.X, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.T, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.T, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' The pause length is the same as in the two-key handlers even though this one sends three
        ' keys.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' The ラ row uses R as the consonant key, so R then A composes ラ.
    ''' </summary>
    Private Sub ButtonEx108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx108.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces リ from R then I.
    ''' </summary>
    Private Sub ButtonEx107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx107.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ル from R then U. The opening comment here is worded differently from the other
    ''' handlers, but the routing and keystrokes follow the same pattern.
    ''' </summary>
    Private Sub ButtonEx106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx106.Click
        '現在フォーカスのあたっているテキストボックスに入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' The pause only delays the handler's return; it does not wait for the IME to finish
        ' composing.
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces レ from R then E.
    ''' </summary>
    Private Sub ButtonEx105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx105.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ロ from R then O, which completes the ラ row.
    ''' </summary>
    Private Sub ButtonEx104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx104.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Produces ワ from W then A; the focus selection is the same as in every other handler here.
    ''' </summary>
    Private Sub ButtonEx103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx103.Click
        'フォーカスの当たっているテキストボックスへ入力
        If sw_nowfocus = 1 Then
            textToAddress.ImeMode = Windows.Forms.ImeMode.Katakana
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.ImeMode = Windows.Forms.ImeMode.Katakana
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
            textBody.Focus()
        End If
        'フリック入力
        共通モジュール.win32api.keybd_event(Keys.W, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.W, 0, 2, 0)  '押し上げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0) '押し下げ
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' Same timing as the other handlers: the injected keys reach the text box only after this
        ' handler returns and the form's message loop runs again.
        System.Threading.Thread.Sleep(10)
    End Sub
End Class
