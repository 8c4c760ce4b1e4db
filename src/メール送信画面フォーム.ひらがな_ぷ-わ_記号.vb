' Implements on-screen keyboard buttons for the mail-sending form: each click handler types one
' kana or symbol into a text box by injecting key presses through win32api.keybd_event. Every
' handler follows the same order: it reads sw_nowfocus to pick the address, subject or body box,
' sets that box's IME mode, gives it focus, and only then sends the keys. The kana handlers turn
' the IME on and send romaji letter sequences for the IME to compose. The symbol handlers turn the
' IME off and send a single key or a Shift chord. The handlers keep no state of their own, so
' repeated clicks simply type the character again at the caret.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

#Region "クラス変数"

#End Region

#Region "イベント"

    ''ひらがな
    Private Sub ButtonEx58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx58.Click

        ' sw_nowfocus picks the box that receives the keys: 1 is the address box, 2 the subject
        ' box and 3 the body. For any other value no branch runs, and the keys go to whichever
        ' control already has focus. The IME mode is set before Focus so that the box takes focus
        ' with conversion on. Focus must come before keybd_event because the system delivers
        ' injected keys to the focused window.
        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        ' Types "pu", which the IME in romaji input turns into ぷ. The letters give kana only in
        ' romaji input; in kana-key input the same virtual keys map to other kana. Each key is
        ' sent as a press (flag 0) and then a release (flag 2, KEYEVENTF_KEYUP). Without the
        ' release the key would stay reported as held.
        win32api.keybd_event(Keys.P, 0, 0, 0)
        win32api.keybd_event(Keys.P, 0, 2, 0)
        ' Sleep blocks the UI thread for 10 ms after each character's key pair. This handler runs
        ' on that same thread, so the injected keys wait in the input queue. The text box handles
        ' them only after the handler returns, in the order they were sent.
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler uses the same focus step as the ぷ button, then sends P and E, which romaji
    ''' input composes into ぺ.
    ''' </summary>
    Private Sub ButtonEx57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx57.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        ' The order of the keys matters. Sending E before P would give え followed by a lone p
        ' still waiting in the composition.
        win32api.keybd_event(Keys.P, 0, 0, 0)
        win32api.keybd_event(Keys.P, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends P then O for ぽ, the last of the three handlers in this file that begin
    ''' with P.
    ''' </summary>
    Private Sub ButtonEx56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx56.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.P, 0, 0, 0)
        win32api.keybd_event(Keys.P, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler starts the ま row (ButtonEx75 down to ButtonEx71). Each of these sends M
    ''' followed by one vowel: A, I, U, E, O for ま, み, む, め, も.
    ''' </summary>
    Private Sub ButtonEx75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx75.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        ' The consonant key always goes first. Romaji input holds M as a pending letter until a
        ' vowel completes the syllable, so an M press alone would leave an unfinished m in the
        ' composition.
        win32api.keybd_event(Keys.M, 0, 0, 0)
        win32api.keybd_event(Keys.M, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends M then I, which the IME turns into み.
    ''' </summary>
    Private Sub ButtonEx74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx74.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.M, 0, 0, 0)
        win32api.keybd_event(Keys.M, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends M then U, which the IME turns into む.
    ''' </summary>
    Private Sub ButtonEx73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx73.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.M, 0, 0, 0)
        win32api.keybd_event(Keys.M, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends M then E, which the IME turns into め.
    ''' </summary>
    Private Sub ButtonEx72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx72.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.M, 0, 0, 0)
        win32api.keybd_event(Keys.M, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends M then O, which the IME turns into も.
    ''' </summary>
    Private Sub ButtonEx71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx71.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.M, 0, 0, 0)
        win32api.keybd_event(Keys.M, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler starts the や row, which has only three kana. ButtonEx70, 69 and 68 send Y with
    ''' A, U and O for や, ゆ, よ.
    ''' </summary>
    Private Sub ButtonEx70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx70.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If


        win32api.keybd_event(Keys.Y, 0, 0, 0)
        win32api.keybd_event(Keys.Y, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends Y then U, composed as ゆ.
    ''' </summary>
    Private Sub ButtonEx69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx69.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.Y, 0, 0, 0)
        win32api.keybd_event(Keys.Y, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends Y then O, composed as よ.
    ''' </summary>
    Private Sub ButtonEx68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx68.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.Y, 0, 0, 0)
        win32api.keybd_event(Keys.Y, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends three letters. In romaji input, a leading X asks for the small form, so
    ''' X, Y, A compose the small ゃ. For example, pressing a き key and then this button leaves きゃ in
    ''' the composition.
    ''' </summary>
    Private Sub ButtonEx85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx85.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        ' X is sent first and on its own. Leaving out the X would give the full-size や that
        ' ButtonEx70 already types.
        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.Y, 0, 0, 0)
        win32api.keybd_event(Keys.Y, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends X, Y, U for the small ゅ, following the same three-key pattern as
    ''' ButtonEx85.
    ''' </summary>
    Private Sub ButtonEx84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx84.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.Y, 0, 0, 0)
        win32api.keybd_event(Keys.Y, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends X, Y, O for the small ょ.
    ''' </summary>
    Private Sub ButtonEx83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx83.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.Y, 0, 0, 0)
        win32api.keybd_event(Keys.Y, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends X, W, A for the small ゎ. The X prefix works the same way as for the small
    ''' ゃ handlers.
    ''' </summary>
    Private Sub ButtonEx82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx82.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.W, 0, 0, 0)
        win32api.keybd_event(Keys.W, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends X, T, U for the small っ. These three keys type only the small kana
    ''' itself, independent of the letters that come before or after it.
    ''' </summary>
    Private Sub ButtonEx81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx81.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.X, 0, 0, 0)
        win32api.keybd_event(Keys.X, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.T, 0, 0, 0)
        win32api.keybd_event(Keys.T, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler starts the ら row (ButtonEx80 down to ButtonEx76). Each sends R followed by A,
    ''' I, U, E or O.
    ''' </summary>
    Private Sub ButtonEx80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx80.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.R, 0, 0, 0)
        win32api.keybd_event(Keys.R, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends R then I, giving り.
    ''' </summary>
    Private Sub ButtonEx79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx79.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.R, 0, 0, 0)
        win32api.keybd_event(Keys.R, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.I, 0, 0, 0)
        win32api.keybd_event(Keys.I, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends R then U, giving る.
    ''' </summary>
    Private Sub ButtonEx78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx78.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.R, 0, 0, 0)
        win32api.keybd_event(Keys.R, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.U, 0, 0, 0)
        win32api.keybd_event(Keys.U, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends R then E, giving れ.
    ''' </summary>
    Private Sub ButtonEx77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx77.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.R, 0, 0, 0)
        win32api.keybd_event(Keys.R, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.E, 0, 0, 0)
        win32api.keybd_event(Keys.E, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends R then O, giving ろ.
    ''' </summary>
    Private Sub ButtonEx76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx76.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.R, 0, 0, 0)
        win32api.keybd_event(Keys.R, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends W then A, giving わ.
    ''' </summary>
    Private Sub ButtonEx95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx95.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.W, 0, 0, 0)
        win32api.keybd_event(Keys.W, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        win32api.keybd_event(Keys.A, 0, 0, 0)
        win32api.keybd_event(Keys.A, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends W then O, which romaji input composes into を.
    ''' </summary>
    Private Sub ButtonEx94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx94.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.W, 0, 0, 0)
        win32api.keybd_event(Keys.W, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        ' O is paired with W here. O alone would compose お, which is a different kana.
        win32api.keybd_event(Keys.O, 0, 0, 0)
        win32api.keybd_event(Keys.O, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler types ん by pressing N twice.
    ''' </summary>
    Private Sub ButtonEx93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx93.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If


        win32api.keybd_event(Keys.N, 0, 0, 0)
        win32api.keybd_event(Keys.N, 0, 2, 0)
        System.Threading.Thread.Sleep(10)
        ' The second N matters. A single N stays pending and joins a following vowel, so pressing
        ' N and then the vowel A would give な instead of ん followed by あ.
        win32api.keybd_event(Keys.N, 0, 0, 0)
        win32api.keybd_event(Keys.N, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends one unshifted press of the VK_OEM_2 virtual key, with the IME left on.
    ''' The character that appears depends on the keyboard layout and on how the IME treats that
    ''' key.
    ''' </summary>
    Private Sub ButtonEx92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx92.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.[On]
            Me.textBody.Focus()
        End If


        win32api.keybd_event(Keys.OemQuestion, 0, 0, 0)
        win32api.keybd_event(Keys.OemQuestion, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub


    ''' <summary>
    ''' From here on, the symbol buttons set ImeMode.Off instead of On. The key then produces its
    ''' character directly, without a composition step the user would have to confirm.
    ''' </summary>
    Private Sub ButtonEx228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx228.Click

        If sw_nowfocus = 1 Then
            ' The mode set here stays on the box after the click. Later typing on the physical
            ' keyboard in this box keeps the IME off until one of the kana buttons sets it back
            ' on.
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If


        ' This handler sends one unshifted press of the VK_OEM_3 key. Its character depends on the
        ' keyboard layout.
        win32api.keybd_event(Keys.Oemtilde, 0, 0, 0)
        win32api.keybd_event(Keys.Oemtilde, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler types the shifted 7 key as a single chord: Shift down, 7 down, 7 up, Shift up.
    ''' The resulting symbol depends on the keyboard layout.
    ''' </summary>
    Private Sub ButtonEx234_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx234.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If

        ' Shift goes down before the digit and comes up after it. Releasing Shift first would type
        ' the plain digit. Leaving out the release would keep Shift held for all later input.
        ' Keys.ShiftKey (16, VK_SHIFT) is used here, not Keys.Shift, because Keys.Shift is the
        ' modifier flag &H10000, which does not fit the Byte key code.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D7, 0, 0, 0)
        win32api.keybd_event(Keys.D7, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        ' There is a single Sleep after the whole chord, because the four events together make up
        ' one character.
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends the same four-event Shift chord pattern as ButtonEx234, with the 2 key.
    ''' </summary>
    Private Sub ButtonEx233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx233.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If

        ' Here too, the Shift release comes after the digit's release, which keeps the digit
        ' shifted for the whole press.
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D2, 0, 0, 0)
        win32api.keybd_event(Keys.D2, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends a Shift chord with the 4 key, in the same down-down-up-up order.
    ''' </summary>
    Private Sub ButtonEx232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx232.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D4, 0, 0, 0)
        win32api.keybd_event(Keys.D4, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends a Shift chord with the 6 key. The IME is off so that the shifted symbol
    ''' goes straight into the box.
    ''' </summary>
    Private Sub ButtonEx231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx231.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D6, 0, 0, 0)
        win32api.keybd_event(Keys.D6, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends a Shift chord with the 5 key.
    ''' </summary>
    Private Sub ButtonEx230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx230.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If


        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D5, 0, 0, 0)
        win32api.keybd_event(Keys.D5, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends a Shift chord with the 3 key, the last of the six Shift-digit handlers in
    ''' this file.
    ''' </summary>
    Private Sub ButtonEx229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx229.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If

        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D3, 0, 0, 0)
        win32api.keybd_event(Keys.D3, 0, 2, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

    ''' <summary>
    ''' This handler sends one unshifted press of the VK_OEM_5 key, with the IME off. The character
    ''' depends on the keyboard layout.
    ''' </summary>
    Private Sub ButtonEx227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx227.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If


        win32api.keybd_event(Keys.Oem5, 0, 0, 0)
        win32api.keybd_event(Keys.Oem5, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub


    ''' <summary>
    ''' This handler presses the numeric-keypad divide key (VK_DIVIDE) with the IME off. Unlike the
    ''' main-row symbol keys above, it needs no Shift state to produce its slash.
    ''' </summary>
    Private Sub ButtonEx186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx186.Click

        If sw_nowfocus = 1 Then
            Me.textToAddress.ImeMode = Windows.Forms.ImeMode.Off
            Me.textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            Me.textSubject.ImeMode = Windows.Forms.ImeMode.Off
            Me.textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            Me.textBody.ImeMode = Windows.Forms.ImeMode.Off
            Me.textBody.Focus()
        End If


        ' This is a single press and release, so this handler, like ButtonEx227, leaves no
        ' modifier held after it returns.
        win32api.keybd_event(Keys.Divide, 0, 0, 0)
        win32api.keybd_event(Keys.Divide, 0, 2, 0)
        System.Threading.Thread.Sleep(10)

    End Sub

#End Region



End Class
