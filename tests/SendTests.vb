Imports MimeKit

''' <summary>送信 on the compose screen, against the local mail servers.</summary>
Public Class SendTests
    Inherits UiTest

    ''' <summary>
    ''' The SMTP server's log; the tests read only what it appends during one send.
    ''' </summary>
    Private Const ServerLogFile As String = "/var/log/postfix-rennenex.log"
    ''' <summary>
    ''' The CRLF gives the body two lines.
    ''' </summary>
    Private Const Body As String = "明日の会議は十時からです。" & vbCrLf & "よろしく"

    <SetUp()>
    Public Sub EmptyMailbox()
        Mailbox(empty:=True)
        WriteSettings(ServerSettings())
    End Sub

    ''' <summary>Fills the compose screen as a user does and clicks 送信; returns what the SMTP server logged meanwhile.</summary>
    Private Shared Function SendFromCompose(ByVal main As 基本画面フォーム, Optional ByVal attachment As String = "") As String
        ' The log's length before the send marks where the new entries start.
        Dim logged As Long = New FileInfo(ServerLogFile).Length
        Modal(Of メール送信画面フォーム)(Sub() Click(main, "button3"),
            Sub(compose)
                compose.textToAddress.Text = "testuser@localhost"
                compose.textSubject.Text = "会議のお知らせ"
                compose.textBody.Text = Body
                ' TextBox1 holds the path of a file to attach; when empty, no file is attached.
                compose.TextBox1.Text = attachment
                Click(compose, "Send")
            End Sub)
        ' FileShare.ReadWrite lets the log be opened while the server still holds it for writing;
        ' seeking past the old length returns only this send's entries.
        Using log As New FileStream(ServerLogFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), reader As New StreamReader(log)
            log.Seek(logged, SeekOrigin.Begin)
            Return reader.ReadToEnd()
        End Using
    End Function

    Private Shared Function Arrived() As MimeMessage
        Dim mails As List(Of MimeMessage) = WaitForMailbox(1)
        ' After WaitForMailbox(1), exactly one mail must be in the mailbox.
        Assert.AreEqual(1, mails.Count, "mails in the mailbox")
        Return mails(0)
    End Function

    <Test()>
    Public Sub SendDeliversAndFilesTheMail()
        Dim main As 基本画面フォーム = StartMain()

        Dim logged As String = SendFromCompose(main)

        Assert.AreEqual({"メールを送信しました"}, Boxes)
        Dim mail As MimeMessage = Arrived()
        ' The sender address comes from the settings written in SetUp, not from the compose
        ' screen.
        Assert.AreEqual("sender@localhost", mail.From.Mailboxes.Single().Address)
        Assert.AreEqual("testuser@localhost", mail.To.Mailboxes.Single().Address)
        Assert.AreEqual("会議のお知らせ", mail.Subject)
        ' The received body has LF line ends and a trailing newline; converting and trimming it
        ' makes it comparable to Body.
        Assert.AreEqual(Body, mail.TextBody.Replace(vbLf, vbCrLf).TrimEnd())
        ' The default settings send without SMTP authentication, so the log names no SASL method.
        StringAssert.DoesNotContain("sasl_method", logged)

        ' The limit of 4 keeps the body whole in sent(3); without it, Body's own line break would
        ' split it, with the CR left on the first part.
        Dim sent() As String = ReadData("outbox/maildata/1.mld").Split({vbLf}, 4, StringSplitOptions.None)
        Assert.That(CDate(sent(0)), Iz.EqualTo(Date.Now).Within(TimeSpan.FromMinutes(1)))
        Assert.AreEqual({"testuser@localhost", "会議のお知らせ", Body}, sent.Skip(1).ToArray())
        Assert.AreEqual("1", ReadData("count_out").Trim())
        ' Both count_out and count read 1 after this first sent mail.
        Assert.AreEqual("1", ReadData("count").Trim())

        Assert.AreEqual("会議のお知らせ", main.ListView2.Items(0).SubItems(2).Text)
        Part(Of TabControl)(main, "TabControl1").SelectedIndex = 1
        main.ListView2.Items(0).Selected = True
        Pump(50)
        ' Selecting the sent mail on tab 1 shows its body in textBox1.
        Assert.AreEqual(Body, Part(Of TextBox)(main, "textBox1").Text)
    End Sub

    <Test()>
    Public Sub SendWithAnAttachedFile()
        WriteData("report.txt", "報告書の中身")
        Dim main As 基本画面フォーム = StartMain()

        ' DataPath gives the full path of report.txt, yet the attachment arrives named by the file
        ' name alone.
        SendFromCompose(main, DataPath("report.txt"))

        Dim mail As MimeMessage = Arrived()
        Assert.AreEqual(Body, mail.TextBody.Replace(vbLf, vbCrLf).TrimEnd())
        Dim file As MimePart = mail.Attachments.OfType(Of MimePart)().Single()
        Assert.AreEqual("report.txt", file.FileName)
        Using content As New MemoryStream()
            file.Content.DecodeTo(content)
            Assert.AreEqual("報告書の中身", System.Text.Encoding.UTF8.GetString(content.ToArray()))
        End Using
    End Sub

    ''' <summary>
    ''' AUTO is expected to end in CRAM-MD5, while each other method shows up as its own mechanism.
    ''' </summary>
    <TestCase("AUTO", "CRAM-MD5")>
    <TestCase("CRAM-MD5", "CRAM-MD5")>
    <TestCase("LOGIN", "LOGIN")>
    <TestCase("PLAIN", "PLAIN")>
    Public Sub SendWithSmtpAuthentication(ByVal method As String, ByVal mechanism As String)
        WriteSettings(ServerSettings(smtpAuth:=True, method:=method))
        Dim main As 基本画面フォーム = StartMain()

        Dim logged As String = SendFromCompose(main)

        Assert.AreEqual({"メールを送信しました"}, Boxes)
        Assert.AreEqual("会議のお知らせ", Arrived().Subject)
        StringAssert.Contains("sasl_method=" & mechanism & ", sasl_username=testuser", logged)
        ' On the plain port with no security set, authentication runs without TLS.
        StringAssert.DoesNotContain("TLS connection established", logged)
        Assert.That(CDate(ReadData("outbox/maildata/1.mld").Split({vbLf}, StringSplitOptions.None)(0)), Iz.EqualTo(Date.Now).Within(TimeSpan.FromMinutes(1)))
    End Sub

    ''' <summary>
    ''' SSL goes to port 2465, while TLS and TryTLS both use 2525; every case must log an
    ''' established TLS connection.
    ''' </summary>
    <TestCase("SSL", "2465")>
    <TestCase("TLS", "2525")>
    <TestCase("TryTLS", "2525")>
    Public Sub SendOverTls(ByVal security As String, ByVal port As String)
        WriteSettings(ServerSettings(smtpAuth:=True, smtpSecurity:=security, smtpPort:=port))
        Dim main As 基本画面フォーム = StartMain()

        Dim logged As String = SendFromCompose(main)

        Assert.AreEqual({"メールを送信しました"}, Boxes)
        Assert.AreEqual("会議のお知らせ", Arrived().Subject)
        StringAssert.Contains("TLS connection established from localhost", logged)
        StringAssert.Contains("sasl_username=testuser", logged)
    End Sub

    ''' <summary>
    ''' Either a wrong password on the plain port or SSL on 2466 with an untrusted certificate; both
    ''' must end in the same failure box.
    ''' </summary>
    <TestCase("wrong", "None", "2525")>
    <TestCase("testpass", "SSL", "2466")>
    Public Sub SendWithAWrongPasswordOrAnUntrustedCertificateFilesNothing(ByVal password As String, ByVal security As String, ByVal port As String)
        WriteSettings(ServerSettings(smtpAuth:=True, password:=password, smtpSecurity:=security, smtpPort:=port))
        Dim main As 基本画面フォーム = StartMain()

        SendFromCompose(main)

        Assert.AreEqual({"接続に失敗しました。"}, Boxes)
        ' A failed send files nothing: no outbox file, the counter at 0, no list row and no
        ' delivered mail.
        CollectionAssert.IsEmpty(Directory.GetFiles(DataPath("outbox/maildata")))
        Assert.AreEqual("0", ReadData("count_out").Trim())
        Assert.AreEqual(0, main.ListView2.Items.Count)
        CollectionAssert.IsEmpty(Mailbox())
    End Sub

End Class
