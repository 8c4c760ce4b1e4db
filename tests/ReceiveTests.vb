Imports MimeKit

''' <summary>受信, reading, 削除 and 返信 on the main screen, against the local mail servers.</summary>
Public Class ReceiveTests
    Inherits UiTest

    ''' <summary>
    ''' ISO-2022-JP encodes the sender name, subject and body of JapaneseMail, so the receiving code
    ''' has to decode that charset.
    ''' </summary>
    Private Shared ReadOnly Jis As System.Text.Encoding = System.Text.Encoding.GetEncoding("iso-2022-jp")

    <SetUp()>
    Public Sub EmptyMailbox()
        ' Runs before each test: empties the server mailbox and writes the default server
        ' settings; a test that needs other settings writes them again afterwards.
        Mailbox(empty:=True)
        WriteSettings(ServerSettings())
    End Sub

    Private Shared Function JapaneseMail() As MimeMessage
        Dim mail As New MimeMessage()
        mail.From.Add(New MailboxAddress(Jis, "山田太郎", "taro@localhost"))
        mail.To.Add(MailboxAddress.Parse("testuser@localhost"))
        mail.Headers.Replace(HeaderId.Subject, Jis, "会議のお知らせ")
        ' A fixed UTC date; the receive test compares it after converting it to local time, which
        ' is how the saved file holds it.
        mail.Date = New DateTimeOffset(2026, 12, 1, 9, 30, 0, TimeSpan.Zero)
        Dim body As New TextPart("plain")
        body.SetText(Jis, "明日の会議は十時からです。")
        mail.Body = body
        Return mail
    End Function

    Private Shared Function MailWithFile() As MimeMessage
        Dim mail As New MimeMessage()
        mail.From.Add(MailboxAddress.Parse("hanako@localhost"))
        mail.To.Add(MailboxAddress.Parse("testuser@localhost"))
        mail.Subject = "memo"
        mail.Date = New DateTimeOffset(2026, 12, 2, 9, 30, 0, TimeSpan.Zero)
        Dim builder As New BodyBuilder With {.TextBody = "see the file"}
        ' The mail's only attachment; the receive test expects it under attach/2 because this mail
        ' is delivered second.
        builder.Attachments.Add("memo.txt", System.Text.Encoding.UTF8.GetBytes("メモの中身"))
        mail.Body = builder.ToMessageBody()
        Return mail
    End Function

    <Test()>
    Public Sub ReceiveSavesMailsAndFiles()
        Deliver(JapaneseMail(), MailWithFile())
        Dim main As 基本画面フォーム = StartMain()

        Click(main, "button1")

        ' Boxes holds the text of the message boxes shown; here it is only the count of received
        ' mails.
        Assert.AreEqual({"2通のメールを受信しました。"}, Boxes)
        ' A saved .mld file holds the date, the sender, the subject and then the body, one per
        ' line; split on LF, the body starts at index 3 and may run on, hence StartsWith.
        Dim first() As String = ReadData("inbox/maildata/1.mld").Split({vbLf}, StringSplitOptions.None)
        Assert.AreEqual(New DateTimeOffset(2026, 12, 1, 9, 30, 0, TimeSpan.Zero).LocalDateTime.ToString("yyyy/MM/dd HH:mm:ss"), first(0))
        Assert.AreEqual("山田太郎 <taro@localhost>", first(1))
        Assert.AreEqual("会議のお知らせ", first(2))
        StringAssert.StartsWith("明日の会議は十時からです。", first(3))
        StringAssert.Contains("see the file", ReadData("inbox/maildata/2.mld"))
        Assert.AreEqual("メモの中身", ReadData("inbox/attach/2/memo.txt"))
        ' The first mail has no attachment, so no attach directory is made for it.
        Assert.IsFalse(Directory.Exists(DataPath("inbox/attach/1")))
        Assert.AreEqual("2", ReadData("count_in").Trim())
        ' The list shows the newest mail first: mail 2, "memo", above mail 1.
        Assert.AreEqual({"memo", "会議のお知らせ"}, StartTests.Column(Part(Of ListView)(main, "listView1"), 2))
        ' With the default settings, received mails stay on the server.
        Assert.AreEqual(2, Mailbox().Count, "mails stay on the server")
        ' The log box shows the POP3 commands that were sent, RETR among them.
        StringAssert.Contains("RETR", Part(Of RichTextBox)(main, "richTextBox1").Text)
    End Sub

    <Test()>
    Public Sub ReceiveWithNothingWaiting()
        Dim main As 基本画面フォーム = StartMain()

        Click(main, "button1")

        Assert.AreEqual({"受信メールはありませんでした。"}, Boxes)
        Assert.AreEqual("0", ReadData("count_in").Trim())
        ' After a receive, the connection status reads 切断.
        Assert.AreEqual("切断", Part(Of ToolStripStatusLabel)(main, "statusBarPanel3").Text)
    End Sub

    <Test()>
    Public Sub ReceiveThenDeleteFromTheServer()
        ' deleteAfter makes the receive remove each mail from the server once it is saved.
        WriteSettings(ServerSettings(deleteAfter:=True))
        Deliver(MailWithFile())
        Dim main As 基本画面フォーム = StartMain()

        Click(main, "button1")

        Assert.AreEqual({"1通のメールを受信しました。"}, Boxes)
        Assert.IsTrue(File.Exists(DataPath("inbox/maildata/1.mld")))
        CollectionAssert.IsEmpty(Mailbox())
    End Sub

    <Test()>
    Public Sub ReceiveWithAWrongPassword()
        WriteSettings(ServerSettings(password:="wrong"))
        Deliver(MailWithFile())
        Dim main As 基本画面フォーム = StartMain()

        Click(main, "button1")

        ' The login fails: the status shows 接続ERROR, nothing is saved, the counter stays at 0 and
        ' the mail stays on the server.
        Assert.AreEqual("接続ERROR", Part(Of ToolStripStatusLabel)(main, "statusBarPanel3").Text)
        CollectionAssert.IsEmpty(Directory.GetFiles(DataPath("inbox/maildata")))
        Assert.AreEqual("0", ReadData("count_in").Trim())
        Assert.AreEqual(1, Mailbox().Count)
    End Sub

    <Test()>
    Public Sub ReceiveLeavesOnTheServerWhatItCouldNotSave()
        WriteSettings(ServerSettings(deleteAfter:=True))
        Deliver(JapaneseMail())
        ' Without the maildata directory the mail file cannot be written, so even with deleteAfter
        ' the mail must stay on the server.
        Directory.Delete(DataPath("inbox/maildata"))
        Dim main As 基本画面フォーム = StartMain()

        Click(main, "button1")
        Assert.AreEqual(1, Mailbox().Count, "a mail whose file could not be written stays on the server")

        ' A file without a name stops the receive at the second mail, after the first was saved.
        Directory.CreateDirectory(DataPath("inbox/maildata"))
        Dim unnamed As MimeMessage = MailWithFile()
        ' Single also checks that MailWithFile has exactly one attachment part; that part's file
        ' name is then cleared.
        unnamed.Attachments.OfType(Of MimePart)().Single().FileName = Nothing
        Deliver(unnamed)
        Click(main, "button1")

        ' The server now holds the Japanese mail and then the unnamed one; count_in reads 2 after
        ' the stopped receive.
        Assert.AreEqual("2", ReadData("count_in").Trim(), "the saved mail keeps its number")
        ' The saved Japanese mail was deleted from the server, while the unnamed one stays.
        Assert.AreEqual({"memo"}, Mailbox().Select(Function(mail) mail.Subject).ToArray())
    End Sub

    ''' <summary>
    ''' Writes count received mails and count sent mails straight into the data folder in the .mld
    ''' layout, numbered from 1, and sets both counters to count; the day is built as "0" &amp; i,
    ''' so dates stay two-digit only for counts up to 9.
    ''' </summary>
    Private Shared Sub WriteReceived(ByVal count As Integer)
        For i As Integer = 1 To count
            WriteData("inbox/maildata/" & i & ".mld", "2026/12/0" & i & " 10:00:00" & vbLf & "from" & i & "@localhost" & vbLf & "subject " & i & vbLf & "body " & i)
            WriteData("outbox/maildata/" & i & ".mld", "2026/12/0" & i & " 11:00:00" & vbLf & "to" & i & "@localhost" & vbLf & "sent " & i & vbLf & "sent body " & i)
        Next
        WriteData("count_in", count & vbLf)
        WriteData("count_out", count & vbLf)
    End Sub

    Private Shared Sub SelectRow(ByVal list As ListView, ByVal index As Integer)
        list.SelectedItems.Clear()
        list.Items(index).Selected = True
        ' Clearing the selection first leaves exactly one row selected, so the form sees only the
        ' wanted mail before the caller reads it.
        Pump(50)
    End Sub

    <Test()>
    Public Sub ReadingShowsTheBodyAndOffersTheFiles()
        WriteReceived(2)
        ' An attach directory for mail 1 marks that mail as having files, while mail 2 has none.
        Directory.CreateDirectory(DataPath("inbox/attach/1"))
        Dim main As 基本画面フォーム = StartMain()
        Dim received As ListView = Part(Of ListView)(main, "listView1")

        ' Row 0 is the newest mail, mail 2, which has no files, so no box appears.
        SelectRow(received, 0)
        Assert.AreEqual("body 2", Part(Of TextBox)(main, "textBox1").Text)
        CollectionAssert.IsEmpty(Boxes)

        ' Row 1 is mail 1, and selecting it announces its attachment in one box.
        SelectRow(received, 1)
        Assert.AreEqual("body 1", Part(Of TextBox)(main, "textBox1").Text)
        Assert.AreEqual(1, Boxes.Count)
        StringAssert.StartsWith("このメールには添付ファイルがあります。", Boxes(0))

        Part(Of TabControl)(main, "TabControl1").SelectedIndex = 1
        ' Tab 1 holds the sent list, ListView2; of its two rows, row 1 is sent mail 1.
        SelectRow(main.ListView2, 1)
        Assert.AreEqual("sent body 1", Part(Of TextBox)(main, "textBox1").Text)
    End Sub

    <Test()>
    Public Sub DeleteHidesTheSelectedMailOnEachTab()
        WriteReceived(3)
        Dim main As 基本画面フォーム = StartMain()
        Dim received As ListView = Part(Of ListView)(main, "listView1")

        ' With nothing selected, Button5 only reports that no mail is selected.
        Click(main, "Button5")
        Assert.AreEqual({"メールが選択されていません。" & vbCrLf & "受信済みメールからメールを選択してください。"}, Boxes)

        SelectRow(received, 1)
        Click(main, "Button5")
        ' Of three rows, row 1 is mail 2; its number is recorded in delete_in and the row leaves
        ' the list.
        Assert.AreEqual("2", ReadData("delete_in").Trim())
        Assert.AreEqual({"subject 3", "subject 1"}, StartTests.Column(received, 2))
        SelectRow(received, 1)
        Assert.AreEqual("body 1", Part(Of TextBox)(main, "textBox1").Text)

        Part(Of TabControl)(main, "TabControl1").SelectedIndex = 1
        SelectRow(main.ListView2, 0)
        Click(main, "Button5")
        ' Row 0 of the sent list is sent mail 3, which is recorded in delete_out.
        Assert.AreEqual("3", ReadData("delete_out").Trim())
        Assert.AreEqual({"sent 2", "sent 1"}, StartTests.Column(main.ListView2, 2))
        Click(main, "Button5")
        Assert.AreEqual("メールが選択されていません。" & vbCrLf & "送信済みメールからメールを選択してください。", Boxes.Last())
        main.Close()

        ' A fresh main screen reads the deletions back from the data folder, so both lists stay
        ' without the deleted rows.
        Dim again As 基本画面フォーム = StartMain()
        Assert.AreEqual({"subject 3", "subject 1"}, StartTests.Column(Part(Of ListView)(again, "listView1"), 2))
        Assert.AreEqual({"sent 2", "sent 1"}, StartTests.Column(again.ListView2, 2))
    End Sub

    <Test()>
    Public Sub ReplyAddressesTheSelectedSender()
        WriteReceived(2)
        Dim main As 基本画面フォーム = StartMain()

        Click(main, "Button4")
        Assert.AreEqual({"メールが選択されていません。" & vbCrLf & "受信済みメールからメールを選択してください。"}, Boxes)

        SelectRow(Part(Of ListView)(main, "listView1"), 1)
        Dim address As String = Nothing
        ' The compose screen opened by Button4 is read while it is open; row 1 holds mail 1, from
        ' from1@localhost.
        Modal(Of メール送信画面フォーム)(Sub() Click(main, "Button4"), Sub(compose) address = compose.textToAddress.Text)
        Assert.AreEqual("from1@localhost", address)
    End Sub

End Class
