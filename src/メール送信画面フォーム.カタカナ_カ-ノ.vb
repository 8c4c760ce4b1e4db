Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Types カ. Virtual-key 75 is K and 65 is A, and an IME in romaji input turns "ka" into カ.
    ''' Letter virtual-key codes equal their upper-case ASCII codes, so the other handlers read the
    ''' same way. Every ButtonEx handler here has this shape and differs only in its two key codes.
    ''' In kana-input mode the same keys give other characters, so romaji input is a precondition.
    ''' </summary>
    Private Sub ButtonEx171_Click(sender As Object, e As EventArgs) Handles ButtonEx171.Click
        ' The field must get focus again before any key is sent, because simulated keys go to the
        ' focused control, not to a chosen one. ImeMode.Katakana gives full-width katakana;
        ' KatakanaHalf would give half-width.
        If sw_nowfocus = 1 Then
            ' sw_nowfocus is only read in these handlers and never written, so which box gets the
            ' kana depends only on its value when the click arrives: 1 picks the address box, 2
            ' the subject box and 3 the body box.
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            ' Focus returns False and leaves focus where it was when the box is hidden or
            ' disabled. The result is ignored here, so the four key events below would then land
            ' on whatever control already had focus, even though ImeMode was still set.
            Me.textToAddress.Focus()
        Else
            ' The tests are nested inside Else blocks instead of being separate Ifs. At most one
            ' box has its ImeMode changed and gets focus on each click, and once a value matches
            ' the later tests are skipped.
            If sw_nowfocus = 2 Then
                ' With sw_nowfocus = 2 the subject box is switched to katakana and focused, so K
                ' (75) then A (65) compose カ in the subject line.
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                ' A value other than 1, 2 or 3, such as 0, fails all three tests, so no box is
                ' focused and no ImeMode changes. The keys below are still sent and reach the
                ' control that had focus when the button was clicked.
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    ' Nothing in the handler restores the box's earlier ImeMode. The box stays in
                    ' katakana mode after this click, and that includes typing done later on the
                    ' real keyboard.
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' Each key goes down with flag 0 and up with flag 2 (KEYEVENTF_KEYUP) before the next one
        ' goes down, so the IME sees two separate taps. The consonant has to come first because
        ' romaji composition holds "k" until a vowel arrives. Sending A then K would give ア
        ' followed by a pending k. The keys are queued to this thread, so they reach the box only
        ' after the handler returns. This 10 ms sleep blocks the UI thread before that happens.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types キ from "ki" (75 then 73).
    ''' </summary>
    Private Sub ButtonEx170_Click(sender As Object, e As EventArgs) Handles ButtonEx170.Click
        ' Worked case: with sw_nowfocus = 1 the address box takes focus. K (75) goes down and up,
        ' then I (73) goes down and up, and the IME composes キ in the address box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ク from "ku" (75 then 85).
    ''' </summary>
    Private Sub ButtonEx169_Click(sender As Object, e As EventArgs) Handles ButtonEx169.Click
        ' With sw_nowfocus = 2 the nested test below picks the subject box, and K then U (85) give
        ' ク there.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' Each click holds the UI thread for at least 10 ms here. Ten quick clicks in a row
        ' therefore cost at least 100 ms of blocked message handling in total.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ケ from "ke" (75 then 69).
    ''' </summary>
    Private Sub ButtonEx168_Click(sender As Object, e As EventArgs) Handles ButtonEx168.Click
        ' With sw_nowfocus = 3 the first two tests fail and the innermost one focuses the body
        ' box, where K then E (69) become ケ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' No Enter key is sent, so the composed ケ is left for the IME to commit by its own rules;
        ' the handler never confirms the composition itself.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types コ from "ko" (75 then 79).
    ''' </summary>
    Private Sub ButtonEx167_Click(sender As Object, e As EventArgs) Handles ButtonEx167.Click
        ' keybd_event feeds the system-wide input stream, not a chosen window. If another
        ' application comes to the foreground before the events are processed, the K and O keys go
        ' to that application.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' Each handler ends on a vowel key, so no consonant is left waiting in the romaji buffer.
        ' The next button's consonant therefore starts a new syllable.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ガ from "ga" (71 then 65). The voiced row uses G in place of K with the same vowel
    ''' codes.
    ''' </summary>
    Private Sub ButtonEx166_Click(sender As Object, e As EventArgs) Handles ButtonEx166.Click
        ' ButtonEx166 follows ButtonEx167 (コ). The handler numbers fall by one for each kana
        ' through the table, so the voiced G row begins here, and with sw_nowfocus = 1 the address
        ' box receives ガ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' During this pause the UI thread handles no messages, so the form neither repaints nor
        ' reacts to another click until it ends.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ギ from "gi" (71 then 73).
    ''' </summary>
    Private Sub ButtonEx165_Click(sender As Object, e As EventArgs) Handles ButtonEx165.Click
        ' Worked case: sw_nowfocus = 2 fails this test, passes the next one and focuses the
        ' subject box. G (71) then I (73) then yield ギ there.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        ' The keys are handled only after the handler returns, so ギ appears in the box no sooner
        ' than this 10 ms pause ends.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types グ from "gu" (71 then 85).
    ''' </summary>
    Private Sub ButtonEx164_Click(sender As Object, e As EventArgs) Handles ButtonEx164.Click
        ' Only the first key code differs between グ and ク: G (71) here against K (75) there, with
        ' U (85) sent second in both.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    ' The innermost test is reached only when sw_nowfocus is neither 1 nor 2. When
                    ' it is 3 the body box gets グ.
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ゲ from "ge" (71 then 69).
    ''' </summary>
    Private Sub ButtonEx163_Click(sender As Object, e As EventArgs) Handles ButtonEx163.Click
        ' ImeMode is assigned on every click, whatever mode the box had before, so each press of
        ' this button puts the chosen box back into katakana before G and E (69) arrive.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' The same 10 ms wait closes every handler in this table, whichever kana it sends.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ゴ from "go" (71 then 79).
    ''' </summary>
    Private Sub ButtonEx162_Click(sender As Object, e As EventArgs) Handles ButtonEx162.Click
        ' With sw_nowfocus = 3 the body box is focused and G (71) then O (79) give ゴ. Any other
        ' value leaves focus unchanged, and ゴ goes to whatever control holds it.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    ' The ImeMode is set before Focus is called, so the body box is already in
                    ' katakana when it becomes the active control.
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' The pause does not wait for the IME to finish composing. It only delays the return, and
        ' composing starts after the return.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types サ from "sa" (83 then 65).
    ''' </summary>
    Private Sub ButtonEx161_Click(sender As Object, e As EventArgs) Handles ButtonEx161.Click
        ' The S row starts here. S (83) takes the consonant place, and the same five vowel codes
        ' 65, 73, 85, 69 and 79 follow it through サ, シ, ス, セ and ソ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' With sw_nowfocus = 1 the address box receives サ. Nothing here checks whether katakana
        ' suits an address field.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types シ from "si" (83 then 73). The IME reads this two-key spelling as シ, so the handler
    ''' keeps the same two-key shape as the others instead of typing "shi".
    ''' </summary>
    Private Sub ButtonEx160_Click(sender As Object, e As EventArgs) Handles ButtonEx160.Click
        ' Worked case: sw_nowfocus = 3 focuses the body box, then S (83) and I (73) are tapped in
        ' turn and the IME composes シ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                ' When the body box is hidden or disabled, Focus fails quietly and シ goes to the
                ' previously focused control.
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ス from "su" (83 then 85).
    ''' </summary>
    Private Sub ButtonEx159_Click(sender As Object, e As EventArgs) Handles ButtonEx159.Click
        ' With sw_nowfocus = 2 the subject box is selected, and S then U (85) compose ス there.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' The key-up for U is queued before this pause starts, so no key is left held down while
        ' the UI thread is blocked.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types セ from "se" (83 then 69).
    ''' </summary>
    Private Sub ButtonEx158_Click(sender As Object, e As EventArgs) Handles ButtonEx158.Click
        ' S (83) then E (69) give セ. Swapping the order would produce エ with an S left pending, so
        ' the consonant tap always comes first.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' The sleep ends the handler, and after it the four queued key events are processed
        ' against the focused box.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ソ from "so" (83 then 79).
    ''' </summary>
    Private Sub ButtonEx157_Click(sender As Object, e As EventArgs) Handles ButtonEx157.Click
        ' With sw_nowfocus = 1 the address box takes ソ from S (83) and O (79), and with 3 the body
        ' box does.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' Ending on the O key-up leaves the romaji buffer empty, ready for whatever button is
        ' clicked next.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ザ from "za" (90 then 65).
    ''' </summary>
    Private Sub ButtonEx156_Click(sender As Object, e As EventArgs) Handles ButtonEx156.Click
        ' The voiced Z row uses Z (90) in place of S (83) and keeps the same vowel codes, so ザ is
        ' typed with 90 then 65.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' With sw_nowfocus = 2, ザ is composed in the subject box once the handler returns.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ジ from "zi" (90 then 73). This is the two-key spelling of ジ, kept so the handler
    ''' matches the others.
    ''' </summary>
    Private Sub ButtonEx155_Click(sender As Object, e As EventArgs) Handles ButtonEx155.Click
        ' Worked case: sw_nowfocus = 1 focuses the address box, and Z (90) then I (73) compose ジ
        ' there.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ズ from "zu" (90 then 85).
    ''' </summary>
    Private Sub ButtonEx154_Click(sender As Object, e As EventArgs) Handles ButtonEx154.Click
        ' With sw_nowfocus = 3, Z (90) then U (85) give ズ in the body box. ヅ would need D (68) as
        ' the first key.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' As in every handler, the wait comes after both taps. Each click still sends exactly four
        ' key events: two downs and two ups.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ゼ from "ze" (90 then 69).
    ''' </summary>
    Private Sub ButtonEx153_Click(sender As Object, e As EventArgs) Handles ButtonEx153.Click
        ' With sw_nowfocus = 2 the subject box gets ゼ from Z (90) and E (69).
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' The ImeMode set on the subject box above stays in force after this pause and after the
        ' handler returns.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ゾ from "zo" (90 then 79).
    ''' </summary>
    Private Sub ButtonEx152_Click(sender As Object, e As EventArgs) Handles ButtonEx152.Click
        ' Z (90) then O (79) give ゾ in whichever of the three boxes sw_nowfocus selects. No box is
        ' focused when the value is outside 1 to 3.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.Z, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' This pause ends the Z row. The next handler starts the T row with code 84.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types タ from "ta" (84 then 65).
    ''' </summary>
    Private Sub ButtonEx151_Click(sender As Object, e As EventArgs) Handles ButtonEx151.Click
        ' The T row uses T (84) as the consonant. With sw_nowfocus = 1 the address box receives タ
        ' from 84 then 65.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.T, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.T, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' Only one T tap is sent. Two T taps in a row followed by a vowel would make the IME add a
        ' small ッ, which none of these handlers does.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types チ from "ti" (84 then 73). The IME reads "ti" as チ, so no C or H key is needed.
    ''' </summary>
    Private Sub ButtonEx150_Click(sender As Object, e As EventArgs) Handles ButtonEx150.Click
        ' With sw_nowfocus = 2, T (84) then I (73) compose チ in the subject box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    ' When sw_nowfocus is 3 the body box is switched to katakana here, and チ is
                    ' composed there instead.
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.T, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.T, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ツ from "tu" (84 then 85). The IME reads "tu" as ツ, so no S key is needed.
    ''' </summary>
    Private Sub ButtonEx149_Click(sender As Object, e As EventArgs) Handles ButtonEx149.Click
        ' Worked case: sw_nowfocus = 3 fails the first two tests, the body box takes focus, and T
        ' (84) then U (85) compose ツ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.T, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.T, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' A second click on this button sends "tu" again and gives a second full-size ツ, because
        ' each click ends on the U key.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types テ from "te" (84 then 69).
    ''' </summary>
    Private Sub ButtonEx148_Click(sender As Object, e As EventArgs) Handles ButtonEx148.Click
        ' With sw_nowfocus = 1, T (84) then E (69) put テ in the address box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    ' The body box is only reached when sw_nowfocus is exactly 3. The tests
                    ' compare for equality, so values such as 4 or negative numbers change
                    ' nothing.
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.T, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.T, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' The handler ends after this pause. Nothing after the sleep checks whether テ actually
        ' arrived.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ト from "to" (84 then 79).
    ''' </summary>
    Private Sub ButtonEx147_Click(sender As Object, e As EventArgs) Handles ButtonEx147.Click
        ' T (84) then O (79) give ト. With sw_nowfocus = 2 it lands in the subject box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.T, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.T, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' This pause closes the T row. The following handlers send D (68) as the consonant.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ダ from "da" (68 then 65).
    ''' </summary>
    Private Sub ButtonEx146_Click(sender As Object, e As EventArgs) Handles ButtonEx146.Click
        ' The voiced D row uses D (68) in place of T (84). With sw_nowfocus = 1 the address box
        ' gets ダ from 68 then 65.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' With any sw_nowfocus value outside 1 to 3, ダ still goes out through the input stream, to
        ' whichever control has focus.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ヂ from "di" (68 then 73). This is the T-row voiced kana, not ジ, which comes from "zi"
    ''' (90 then 73).
    ''' </summary>
    Private Sub ButtonEx145_Click(sender As Object, e As EventArgs) Handles ButtonEx145.Click
        ' Worked case: sw_nowfocus = 2 focuses the subject box, and D (68) then I (73) compose ヂ
        ' there, not ジ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        ' The two taps, D then I, are fully queued before this wait, so the IME sees them as one
        ' syllable.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ヅ from "du" (68 then 85). This is the T-row voiced kana, not ズ, which comes from "zu"
    ''' (90 then 85).
    ''' </summary>
    Private Sub ButtonEx144_Click(sender As Object, e As EventArgs) Handles ButtonEx144.Click
        ' With sw_nowfocus = 3 the body box gets ヅ from D (68) then U (85).
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' The wait gives the same fixed 10 ms for every kana, however many keystrokes the IME
        ' later needs to handle.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types デ from "de" (68 then 69).
    ''' </summary>
    Private Sub ButtonEx143_Click(sender As Object, e As EventArgs) Handles ButtonEx143.Click
        ' With sw_nowfocus = 1, D (68) then E (69) put デ in the address box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' This pause does not return focus to the button that was clicked, so the selected box
        ' keeps focus after デ is typed.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ド from "do" (68 then 79).
    ''' </summary>
    Private Sub ButtonEx142_Click(sender As Object, e As EventArgs) Handles ButtonEx142.Click
        ' D (68) then O (79) give ド. With sw_nowfocus = 2 it goes into the subject box, and with 3
        ' into the body box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' This is the last handler of the D row. The N row begins with code 78.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ナ from "na" (78 then 65).
    ''' </summary>
    Private Sub ButtonEx141_Click(sender As Object, e As EventArgs) Handles ButtonEx141.Click
        ' The N row uses N (78) as the consonant. Tapping N once and then A (65) gives ナ, while a
        ' second N before the vowel would give ン.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
        ' With sw_nowfocus = 1 the address box receives ナ once this pause ends and the handler
        ' returns.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ニ from "ni" (78 then 73).
    ''' </summary>
    Private Sub ButtonEx140_Click(sender As Object, e As EventArgs) Handles ButtonEx140.Click
        ' With sw_nowfocus = 3, N (78) then I (73) compose ニ in the body box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
        ' Because the vowel follows the N, no lone N is left pending to merge with the next
        ' click's keys.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ヌ from "nu" (78 then 85).
    ''' </summary>
    Private Sub ButtonEx139_Click(sender As Object, e As EventArgs) Handles ButtonEx139.Click
        ' Worked case: sw_nowfocus = 2 focuses the subject box, and N (78) then U (85) compose ヌ
        ' there.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
        ' The key events are processed only after this pause, so ヌ appears after the handler has
        ' already finished.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ネ from "ne" (78 then 69).
    ''' </summary>
    Private Sub ButtonEx138_Click(sender As Object, e As EventArgs) Handles ButtonEx138.Click
        ' With sw_nowfocus = 1, N (78) then E (69) give ネ in the address box.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    ' The body box is chosen only for sw_nowfocus = 3. If it cannot take focus, ネ
                    ' goes to whichever control still has focus.
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
        ' As in every handler, nothing after the pause confirms the composition, so ネ stays under
        ' the IME's control.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' Types ノ from "no" (78 then 79). Because the vowel follows N at once, the IME reads the pair
    ''' as ノ and not as ン plus オ.
    ''' </summary>
    Private Sub ButtonEx137_Click(sender As Object, e As EventArgs) Handles ButtonEx137.Click
        ' ButtonEx137 is the last handler in the table. With sw_nowfocus = 3 the body box is
        ' focused, and N (78) then O (79) give ノ.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = System.Windows.Forms.ImeMode.Katakana
            Me.textToAddress.Focus()
        Else
            If sw_nowfocus = 2 Then
                Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Me.textSubject.Focus()
            Else
                If sw_nowfocus = 3 Then
                    Me.textBody.ImeMode = System.Windows.Forms.ImeMode.Katakana
                    Me.textBody.Focus()
                End If
            End If
        End If
        共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
        共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
        ' The O key-up is queued last, so after this pause no key remains held down and the romaji
        ' buffer is empty for the next click.
        System.Threading.Thread.Sleep(10)

    End Sub

End Class
