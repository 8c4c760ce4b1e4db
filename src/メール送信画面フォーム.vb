Imports TKMP
Imports TKMP.Writer
Imports TKMP.Net

Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so a Handles clause naming any of these buttons receives its events.
    ''' </summary>
    Public WithEvents ButtonEx254 As ButtonEx
    Public WithEvents ButtonEx255 As ButtonEx
    Public WithEvents ButtonEx256 As ButtonEx
    Public WithEvents ButtonEx257 As ButtonEx
    Public WithEvents ButtonEx258 As ButtonEx
    Public WithEvents ButtonEx259 As ButtonEx
    Public WithEvents ButtonEx260 As ButtonEx
    Public WithEvents ButtonEx261 As ButtonEx
    Public WithEvents ButtonEx262 As ButtonEx
    Public WithEvents ButtonEx263 As ButtonEx
    Public WithEvents ButtonEx264 As ButtonEx
    Public WithEvents ButtonEx265 As ButtonEx
    Public WithEvents ButtonEx266 As ButtonEx
    Public WithEvents ButtonEx267 As ButtonEx
    Public WithEvents ButtonEx268 As ButtonEx
    Public WithEvents ButtonEx269 As ButtonEx
    Public WithEvents ButtonEx235 As ButtonEx

    ''' <summary>
    ''' pform is kept in p_form so that Send_Click can rebuild that form's ListView2 after a send.
    ''' InitializeComponent runs first so the controls exist before anything else touches them.
    ''' </summary>
    Public Sub New(ByRef pform As 基本画面フォーム)
        InitializeComponent()
        p_form = pform
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'WM_MOUSEACTIVATE: クリックされてもアクティブにしない (MA_NOACTIVATE)
        If m.Msg = &H21 Then
            ' Answering the message here and skipping the base call keeps Windows from activating
            ' this form on a click. Every other message still reaches MyBase.WndProc below.
            m.Result = New IntPtr(3)
            Return
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Builds a message from the To, Subject and body boxes plus the optional attachment path in
    ''' TextBox1. It sends the message through a TKMP SmtpClient chosen by flg_smtpauth,
    ''' flg_smtpauth2 and flg_ssltls, saves a numbered copy under outbox\maildata and reloads the
    ''' sent list on p_form. Unless Connect returns False, the handler ends by raising the send
    ''' counter in the count file and closing the form, even after a caught send error.
    ''' </summary>
    Private Sub Send_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Send.Click

        Dim sw As IO.TextWriter
        Dim i As Integer
        Dim index As Integer


        Try
            Dim smtp As SmtpClient
            Dim writer As MailWriter

            Dim sending_dialog As New 送信中ダイアログ()
            ' The check uses count as it stood before this send, because count is raised only near
            ' the end of the handler.
            If count >= 8 Then
                MessageBox.Show("送信回数が８回に達しました。")
                sending_dialog.Close()
                Me.Close()
            End If
            ' The dialog is shown without blocking. Its bar steps through 0, 25 and 50, reaches 75
            ' only in the AUTO branch, and ends at 100 after the send.
            sending_dialog.Show()
            sending_dialog.ProgressBar1.Value = 0

            writer = New MailWriter()
            writer.FromAddress = FromAddress
            ' The whole text of the To box is added as a single entry, so the address list holds
            ' exactly one item.
            writer.ToAddressList.Add(textToAddress.Text)
            ' A non-empty TextBox1 turns the message into a multipart with the body text first and
            ' the file second. An empty TextBox1 sends plain text only.
            If TextBox1.Text <> "" Then
                writer.MainPart = New MultiPart(New IPart() {New TextPart(textBody.Text), _
                New TKMP.Writer.FilePart(TextBox1.Text)})
            Else
                writer.MainPart = New TextPart(textBody.Text)
            End If

            sending_dialog.ProgressBar1.Value = 25
            'ヘッダーの追加
            writer.Headers.Add("From", FromAddress)
            writer.Headers.Add("To", textToAddress.Text)
            writer.Headers.Add("Subject", textSubject.Text)
            writer.Headers.Add("X-Mailer", "MouseDeMail Version 1.0.0 by selvevan")

            sending_dialog.ProgressBar1.Value = 50

            'SmtpClientオブジェクトを確保する
            If flg_smtpauth = False Then

                ' Without SMTP authentication the client is built from Server and ServerPort
                ' alone, and AuthenticationProtocol is not set on this path, so flg_ssltls has no
                ' effect here.
                smtp = New SmtpClient(Server, ServerPort)

                ' When Connect returns False, the handler closes the dialog and returns at once.
                ' This also skips the count update and Me.Close at the end, so the form stays
                ' open.
                If smtp.Connect() = False Then
                    sending_dialog.Close()
                    MessageBox.Show("接続に失敗しました。")
                    Return
                End If
                smtp.SendMail(writer)
                smtp.Close()
            ElseIf flg_smtpauth = True Then
                ' flg_smtpauth2 picks the authenticator from the method line that Load reads: 2
                ' for LOGIN, 1 for CRAM-MD5, 3 for PLAIN and 0 for AUTO. The four branches differ
                ' only in that object and in the 75 progress step of the AUTO branch.
                If flg_smtpauth2 = 2 Then
                    smtp = New SmtpClient(Server, ServerPort, New AuthLogin(UserID, Pass))

                    ' flg_ssltls maps 1 to None, 2 to SSL, 3 to TLS and 4 to TryTLS. Any other
                    ' value leaves AuthenticationProtocol as the client was created with.
                    If flg_ssltls = 1 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.None
                    ElseIf flg_ssltls = 2 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.SSL
                        ' The certificate handler is attached on the SSL setting only.
                        AddHandler smtp.CertificateValidation, _
                        AddressOf smtp_CertificateValidation
                    ElseIf flg_ssltls = 3 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TLS
                    ElseIf flg_ssltls = 4 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TryTLS
                    End If

                    '認証を行う
                    If smtp.Connect() = False Then
                        sending_dialog.Close()
                        MessageBox.Show("接続に失敗しました。")
                        Return
                    End If

                    ' クライアントからの配信方法を使用してメールサーバーに送信する
                    smtp.SendMail(writer)

                    '接続を閉じる
                    smtp.Close()
                ElseIf flg_smtpauth2 = 1 Then
                    smtp = New SmtpClient(Server, ServerPort, New AuthCramMd5(UserID, Pass))

                    If flg_ssltls = 1 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.None
                    ElseIf flg_ssltls = 2 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.SSL
                        AddHandler smtp.CertificateValidation, _
                        AddressOf smtp_CertificateValidation
                    ElseIf flg_ssltls = 3 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TLS
                    ElseIf flg_ssltls = 4 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TryTLS
                    End If

                    '認証を行う
                    If smtp.Connect() = False Then
                        sending_dialog.Close()
                        MessageBox.Show("接続に失敗しました。")
                        Return
                    End If

                    ' クライアントからの配信方法を使用してメールサーバーに送信する
                    smtp.SendMail(writer)

                    '接続を閉じる
                    smtp.Close()
                ElseIf flg_smtpauth2 = 3 Then
                    smtp = New SmtpClient(Server, ServerPort, New AuthPlain(UserID, Pass))

                    If flg_ssltls = 1 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.None
                    ElseIf flg_ssltls = 2 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.SSL
                        AddHandler smtp.CertificateValidation, _
                        AddressOf smtp_CertificateValidation
                    ElseIf flg_ssltls = 3 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TLS
                    ElseIf flg_ssltls = 4 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TryTLS
                    End If

                    '認証を行う
                    If smtp.Connect() = False Then
                        sending_dialog.Close()
                        MessageBox.Show("接続に失敗しました。")
                        Return
                    End If

                    ' クライアントからの配信方法を使用してメールサーバーに送信する
                    smtp.SendMail(writer)

                    '接続を閉じる
                    smtp.Close()
                ElseIf flg_smtpauth2 = 0 Then
                    ' AUTO uses AuthAuto with the same UserID and Pass. It is the only branch that
                    ' moves the bar to 75 before connecting.
                    smtp = New SmtpClient(Server, ServerPort, New AuthAuto(UserID, Pass))

                    If flg_ssltls = 1 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.None
                    ElseIf flg_ssltls = 2 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.SSL
                        AddHandler smtp.CertificateValidation, _
                        AddressOf smtp_CertificateValidation
                    ElseIf flg_ssltls = 3 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TLS
                    ElseIf flg_ssltls = 4 Then
                        smtp.AuthenticationProtocol = AuthenticationProtocols.TryTLS
                    End If
                    sending_dialog.ProgressBar1.Value = 75
                    '認証を行う
                    If smtp.Connect() = False Then
                        sending_dialog.Close()
                        MessageBox.Show("接続に失敗しました。")
                        Return
                    End If

                    ' クライアントからの配信方法を使用してメールサーバーに送信する
                    smtp.SendMail(writer)
                    '接続を閉じる
                    smtp.Close()
                End If
            End If
            ' send_date is taken only after SendMail returned without an exception, and it becomes
            ' the first line of the saved copy.
            send_date = DateTime.Now

            sending_dialog.ProgressBar1.Value = 100
            sending_dialog.Close()
            MessageBox.Show("メールを送信しました")

            Dim sr As System.IO.TextReader
            Try
                sr = My.Computer.FileSystem.OpenTextFileReader( _
                    Application.StartupPath & "\count_out", System.Text.Encoding.Default)

                ' count_out comes from the first line of the count_out file. If the read fails,
                ' the message is shown and the value already in count_out is kept and incremented
                ' below.
                count_out = sr.ReadLine()
                sr.Close()
            Catch ex As Exception
                MessageBox.Show("エラー:count_outファイルの読み出しに失敗しました。")
            End Try

            ' Worked example: the file holds 5, count_out becomes 6, 6 is written back, and the
            ' copy is saved as outbox\maildata\6.mld. Each sent mail therefore takes the next
            ' number.
            count_out = count_out + 1

            Try
                sw = My.Computer.FileSystem.OpenTextFileWriter( _
                    Application.StartupPath & "\count_out", False, System.Text.Encoding.Default)

                ' The writer was opened with append set to False, so the file is rewritten to hold
                ' only the new number.
                sw.WriteLine(count_out)
                sw.Close()

            Catch ex As Exception
                MessageBox.Show("エラー:count_outファイルへの書き込みに失敗しました。")
            End Try

            Try
                sw = My.Computer.FileSystem.OpenTextFileWriter( _
                    Application.StartupPath & "\outbox\maildata\" & count_out & ".mld", False, System.Text.Encoding.Default)
                ' The saved copy holds the send date, the To text and the Subject text on the
                ' first three lines and the body after them. The reload below reads only those
                ' first three lines, as list columns.
                sw.WriteLine(send_date)
                sw.WriteLine(textToAddress.Text)
                sw.WriteLine(textSubject.Text)
                ' The body is written with Write rather than WriteLine, so it is stored as typed
                ' with no line break added.
                sw.Write(textBody.Text)
                sw.Close()

            Catch ex As Exception
                MessageBox.Show("エラー:送信ファイルの保存に失敗しました。")
            End Try


            p_form.ListView2.Items.Clear()
            ' count_out is reset and then read back from the file, so the reload uses the number
            ' just written. If this read fails, count_out stays 0 and the loop below adds no rows.
            count_out = 0

            Try
                sr = My.Computer.FileSystem.OpenTextFileReader( _
                    Application.StartupPath & "\count_out", System.Text.Encoding.Default)

                count_out = sr.ReadLine()
                sr.Close()
            Catch ex As Exception
                MessageBox.Show("エラー:count_outファイルの読み出しに失敗しました。")
            End Try

            p_form.ListView2.Items.Clear()
            index = 0

            Try
                ' The loop walks from the newest number down to 1, so the list shows the newest
                ' mail first, and numbers for which exist_delete_out(i) is True are skipped.
                ' out_mail_index records, for each shown row counted from 1, which file number the
                ' row came from. Example: with files 1 to 3 and number 2 deleted, row 1 maps to
                ' file 3, row 2 maps to file 1, and out_mail_lastindex becomes 2.
                For i = count_out To 1 Step -1
                    If exist_delete_out(i) = False Then
                        sr = My.Computer.FileSystem.OpenTextFileReader( _
                            Application.StartupPath & "\outbox\maildata\" & i & ".mld", System.Text.Encoding.Default)
                        ' The three ReadLine calls run left to right, so the columns are date, To
                        ' and Subject in the order they were written.
                        Dim items As String() = {sr.ReadLine(), sr.ReadLine(), sr.ReadLine()}

                        p_form.ListView2.Items.Add(New ListViewItem(items))
                        index += 1
                        out_mail_index(index) = i
                        sr.Close()
                    End If
                Next
                out_mail_lastindex = index
            Catch ex As Exception
                ' A failed read ends the loop. Rows added before the failure stay in the list, and
                ' out_mail_lastindex is left as it was.
                MessageBox.Show("エラー:送信済みメールの読み出しに失敗しました。")
            End Try


        Catch ex As Exception
            MessageBox.Show("メールが送信できませんでした。" + vbCrLf + "次のような原因が考えられます。" + vbCrLf + _
            "・設定が間違っている" + vbCrLf + "・メールサーバーに問題が発生している" + vbCrLf + "・宛先メールアドレスが間違っている")
        End Try

        ' This runs after a successful send and after a caught send error alike, so both count
        ' toward the 8 checked below.
        count = count + 1
        Dim sw2 As IO.TextWriter
        ' The count file is rewritten outside any Try, so an error while opening or writing it
        ' leaves the click handler as an exception.
        sw2 = My.Computer.FileSystem.OpenTextFileWriter( _
            Application.StartupPath & "\count", False, System.Text.Encoding.Default)

        sw2.WriteLine(count)
        sw2.Close()


        If count >= 8 Then
            MessageBox.Show("送信回数が８回に達しました。")
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Attached only on the SSL setting. Whenever the client raises this event, Cancel is set to
    ''' True and the connection is abandoned.
    ''' </summary>
    Private Sub smtp_CertificateValidation(ByVal sender As Object, ByVal e As CertificateValidationArgs)
        'SSLでサーバー証明書に誤りがある場合に呼び出される

        'e.Cancelがtrueの時は接続を中止する
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Sets box 1, the To box, as the target of the on-screen key buttons and then focuses it.
    ''' label2 and label3 do the same for 2, the subject box, and 3, the body box.
    ''' </summary>
    Private Sub label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sw_nowfocus = 1
        textToAddress.Focus()
    End Sub

    Private Sub label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sw_nowfocus = 2
        textSubject.Focus()
    End Sub

    Private Sub label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sw_nowfocus = 3
        textBody.Focus()
    End Sub


    Private Sub メール送信画面フォーム_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub


    Private Sub メール送信画面フォーム_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' TopMost keeps the form above other windows. The Tag picks the first target box: sinki
        ' starts in the To box, hensin starts in the subject box with the input method on, and any
        ' other Tag leaves sw_nowfocus unchanged.
        TopMost = True
        sw_bigalpha = False
        If Me.Tag = "sinki" Then
            sw_nowfocus = 1
            textToAddress.Focus()
        ElseIf Me.Tag = "hensin" Then
            sw_nowfocus = 2
            Me.textSubject.ImeMode = System.Windows.Forms.ImeMode.On
            textSubject.Focus()
        End If

        Dim cline As String
        Dim sr As System.IO.TextReader = Nothing
        ' The plain-text copy read below is config.dat.txt beside config.dat. It is deleted after
        ' this block whether or not reading succeeded.
        Try
            設定画面フォーム.DecryptFile(Application.StartupPath + "\config.dat", "!20100824#")
            sr = My.Computer.FileSystem.OpenTextFileReader( _
                Application.StartupPath + "\config.dat.txt", System.Text.Encoding.Default)

            cline = sr.ReadLine
            FromAddress = sr.ReadLine
            ' The line goes into ServerPort by implicit conversion. Text that does not convert
            ' throws and lands in the Catch, and the settings read before it are kept.
            ServerPort = sr.ReadLine()
            cline = sr.ReadLine
            Server = sr.ReadLine
            cline = sr.ReadLine
            cline = sr.ReadLine
            cline = sr.ReadLine
            cline = sr.ReadLine
            ' CStr(True) is "True", so the line must match that text exactly. Any other text
            ' leaves flg_smtpauth at its previous value.
            If cline = CStr(True) Then
                flg_smtpauth = True
            ElseIf cline = CStr(False) Then
                flg_smtpauth = False
            End If
            UserID = sr.ReadLine()
            Pass = sr.ReadLine()
            cline = sr.ReadLine
            ' A method name that matches none of the four leaves flg_smtpauth2 at its previous
            ' value.
            If cline = "CRAM-MD5" Then
                flg_smtpauth2 = 1
            ElseIf cline = "LOGIN" Then
                flg_smtpauth2 = 2
            ElseIf cline = "PLAIN" Then
                flg_smtpauth2 = 3
            ElseIf cline = "AUTO" Then
                flg_smtpauth2 = 0
            End If
            cline = sr.ReadLine
            cline = sr.ReadLine
            If cline = "None" Then
                flg_ssltls = 1
            ElseIf cline = "SSL" Then
                flg_ssltls = 2
            ElseIf cline = "TLS" Then
                flg_ssltls = 3
            ElseIf cline = "TryTLS" Then
                flg_ssltls = 4
            End If

        Catch ex As Exception
            MessageBox.Show("エラー:設定情報の読み出しに失敗しました。")
        Finally
            ' sr stays Nothing if decryption or opening failed, so it is closed only when it was
            ' actually opened.
            If Not sr Is Nothing Then
                sr.Close()
            End If
        End Try
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + "config.dat.txt") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\" + "config.dat.txt")
        End If
    End Sub

    Private Sub Button197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button197.Click
        ' Using disposes the dialog when the block ends. Cancelling leaves TextBox1 unchanged, so
        ' a file chosen earlier stays attached, because Send_Click attaches whatever path TextBox1
        ' holds.
        Using ofd As New OpenFileDialog()

            ofd.Title = "このメールに添付したいファイルを選んでください"
            ofd.DefaultExt = "*"
            ofd.Filter = _
                "All Files (*.*)|*.*"


            If ofd.ShowDialog() = DialogResult.OK Then
                TextBox1.Text = ofd.FileName
            End If
        End Using
    End Sub

    Private Sub ButtonEx2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx2.Click
        ' Unlike the syllable buttons, the four editing-key buttons refocus the target box without
        ' touching its ImeMode.
        If sw_nowfocus = 1 Then
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.Focus()
        End If
        ' Sends a Space press and its release to the refocused box, then pauses 10 ms.
        win32api.keybd_event(Keys.Space, 0, 0, 0)
        win32api.keybd_event(Keys.Space, 0, &H2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx3.Click
        If sw_nowfocus = 1 Then
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.Focus()
        End If
        ' Same pattern as the Space button, using Enter.
        win32api.keybd_event(Keys.Enter, 0, 0, 0)
        win32api.keybd_event(Keys.Enter, 0, &H2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx9.Click
        If sw_nowfocus = 1 Then
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.Focus()
        End If
        ' Delete removes the character after the caret in the target box.
        win32api.keybd_event(Keys.Delete, 0, 0, 0)
        win32api.keybd_event(Keys.Delete, 0, &H2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx10.Click
        If sw_nowfocus = 1 Then
            textToAddress.Focus()
        ElseIf sw_nowfocus = 2 Then
            textSubject.Focus()
        ElseIf sw_nowfocus = 3 Then
            textBody.Focus()
        End If
        ' Keys.Back is the Backspace key, which removes the character before the caret.
        win32api.keybd_event(Keys.Back, 0, 0, 0)
        win32api.keybd_event(Keys.Back, 0, &H2, 0)
        System.Threading.Thread.Sleep(10)
    End Sub

End Class
