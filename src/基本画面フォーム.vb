' A POP3 mail client window built on the TKMP library. The receive button connects using the
' settings read at load and stores each message as a numbered .mld text file under inbox\maildata,
' with its attachments under inbox\attach\<number>. It then rebuilds the received list from disk.
' The counters count_in and count_out hold the highest mail numbers used and are kept in the
' count_in and count_out files, while in_mail_index and out_mail_index map a 1-based list row to
' its file number. Load must run first, because it fills Port, ss_address, ss_userid, ss_password
' and flg_maildelete from the decrypted config file, and the delete button hides a row by
' appending its number to delete_in or delete_out.
Option Explicit On
Imports System
Imports TKMP.Reader
Imports TKMP.Net

Public Class 基本画面フォーム
    ''' <summary>
    ''' Holds the client only while a receive or connection is active; button1_Click returns at once
    ''' when this is not Nothing, so a second click cannot open another connection.
    ''' </summary>
    Private PopClient As PopClient

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：メール受信ボタンクリック
    '　引数：ボタンクリックイベント
    '　説明：受信したメールと添付ファイルを保存し、受信済みメール一覧を更新する。
    '
    '----------------------------------------------------------------------------------------------------------------------------------

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Dim j As Integer
        Dim count_mail As Integer = 0

        Try

            Dim tw As System.IO.TextWriter

            Dim i As Integer = 0

            If Not PopClient Is Nothing Then
                Return
            End If

            ' The credentials, server address and Port are the values the Load handler read from
            ' config.dat.
            Dim logon As New BasicPopLogon(ss_userid, ss_password)

            PopClient = New PopClient(logon, ss_address, Port)

            ' These handlers echo the POP dialogue into richTextBox1, with received text in blue
            ' and sent text in red.
            AddHandler PopClient.MessageReceive, AddressOf PopClient_MessageReceive
            AddHandler PopClient.MessageSend, AddressOf PopClient_MessageSend

            ' On a failed connect the client is closed and cleared so that a later click can try
            ' again.
            If Not PopClient.Connect() Then
                statusBarPanel3.Text = "接続ERROR"
                PopClient.Close()
                PopClient = Nothing
                Return
            Else
                statusBarPanel3.Text = "接続OK"

                If PopClient.IsEncrypted Then
                    statusBarPanel3.Text += " (通信は暗号化されています)"
                End If
            End If

            Dim count_in As Integer

            ' Works on a local copy of the shared counter, and each mail takes the number count_in
            ' + 1. Example: with 5 mails stored and three on the server, they become 6, 7 and 8,
            ' and the local counter ends at 8.
            count_in = 共通モジュール.count_in

            Dim mailDatas As MailData() = PopClient.MailDatas
            count_mail = mailDatas.Length

            Try
                For i = 0 To mailDatas.Length - 1
                    Dim mailData As MailData = mailDatas(i)
                    statusBarPanel1.Text = "受信数  " & (i + 1).ToString & " / " & mailDatas.Length.ToString
                    ' 一覧に追加
                    Dim item As MailItem = CType(listView1.Items.Add(New MailItem(mailData, count_in + 1)), MailItem)

                    ' A second reader over the same DataStream, used here only for attachments;
                    ' the MailItem constructor has already read the body.
                    Dim mailReader As New MailReader(mailData.DataStream, False)

                    Dim textfileName As String = String.Empty

                    ' Attachments go into a folder named after the mail number.
                    ' listView1_SelectedIndexChanged later treats the existence of that folder as
                    ' the sign that the mail has attachments.
                    If mailReader.FileCount <> 0 Then
                        For Each file As File In mailReader.FileCollection
                            textfileName &= file.FileName & "   (" & file.FileSize.ToString & "byte)" & vbNewLine
                            My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "\inbox\attach\" & (count_in + 1))
                            file.FileSave(Application.StartupPath & "\inbox\attach\" & (count_in + 1))
                        Next
                    End If

                    ' Only a mail saved on disk is deleted from the server.
                    If 共通モジュール.flg_maildelete = True AndAlso item.Saved Then
                        mailData.Delete()
                    End If

                    'カウントインをインクリメント
                    count_in += 1

                Next i

                PopClient.KeepAlive = True
            Finally
                Try
                    ' The counter file is written after the messages have been processed, also when an
                    ' exception leaves the loop early, so that the next receive does not reuse the
                    ' numbers of the mails saved so far.
                    tw = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\count_in", False, System.Text.Encoding.Default)
                    tw.WriteLine(count_in)
                    tw.Close()
                Catch ex As Exception
                    MessageBox.Show("エラー:count_inファイルへの書き込みに失敗しました。")
                End Try
            End Try

        Catch ex As Exception
            ' count_mail keeps whatever value it had reached, so the closing message reports the
            ' messages found on the server rather than the ones saved.
            MessageBox.Show("エラー：受信処理に失敗しました。")
        End Try

        ' The shared counter is reset and read back from the file just written, so the list below
        ' is built from the saved value; if the read fails, it stays 0 and the list comes out
        ' empty.
        count_in = 0
        '受信処理の終わり
        Try
            Dim tr As System.IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\count_in", System.Text.Encoding.Default)
            count_in = CInt(tr.ReadLine())
            tr.Close()
        Catch ex As Exception
            MessageBox.Show("エラー:count_inファイルの読み出しに失敗しました。")
        End Try

        '削除フラグの存在するファイルは一覧に加えない

        listView1.Items.Clear()
        Dim k As Integer = 0
        ' Rebuilds the list newest first. Example: with count_in = 8 and mail 7 marked deleted,
        ' the rows are 8, 6, 5, …, with in_mail_index(1) = 8 and in_mail_index(2) = 6. Row r of
        ' listView1 maps to in_mail_index(r + 1).
        For j = count_in To 1 Step -1
            If 共通モジュール.exist_delete_in(j) Then
                Continue For
            End If
            Try
                Dim tr As System.IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\inbox\maildata\" & j & ".mld", System.Text.Encoding.Default)
                ' A .mld file holds the date, From and Subject on its first three lines, which
                ' become the three columns, followed by the body.
                Dim s(2) As String
                s(0) = tr.ReadLine()
                s(1) = tr.ReadLine()
                s(2) = tr.ReadLine()
                listView1.Items.Add(New ListViewItem(s))
                tr.Close()
                k += 1
                in_mail_index(k) = j
            Catch ex As Exception
                MessageBox.Show("エラー:受信済みメールの読み出しに失敗しました。")
            End Try
        Next j

        ' The number of visible rows; Button5_Click shifts index entries only up to this bound.
        in_mail_lastindex = k


        '後始末

        If PopClient Is Nothing Then
            Return
        End If

        ' Closing the client and setting it to Nothing allows the next receive to run.
        PopClient.Close()
        PopClient = Nothing
        textBox1.Clear()
        statusBarPanel3.Text = "切断"

        ' count_mail is the number of messages on the server, so it includes any whose save
        ' failed.
        If count_mail = 0 Then
            MessageBox.Show("受信メールはありませんでした。")
        ElseIf count_mail > 0 Then
            MessageBox.Show(count_mail & "通のメールを受信しました。")
        End If

    End Sub

    ''' <summary>
    ''' Disconnects without receiving, using the same cleanup as the end of button1_Click.
    ''' </summary>
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PopClient Is Nothing Then
            Return
        End If
        PopClient.Close()
        PopClient = Nothing

        textBox1.Clear()
        statusBarPanel3.Text = "切断"
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：メール作成メニュークリック
    '　引数：ボタンクリックイベント
    '　説明：メール作成画面が表示される
    '
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        ' The send form is shown modally and disposed afterward, because a form closed from
        ' ShowDialog is only hidden, not released.
        Dim mailmake As New メール送信画面フォーム(Me)
        mailmake.textToAddress.Focus()
        mailmake.ShowDialog()
        mailmake.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the download progress of one message as the bytes read against its Length. The sender
    ''' must be a MailData. Refresh repaints the status strip at once while the UI thread is busy.
    ''' </summary>
    Private Sub MailData_DataReceive(ByVal sender As Object, ByVal e As DataReceiveArgs)
        Dim mailData As MailData = CType(sender, MailData)

        statusBarPanel2.Text = "受信中 " & e.ReadLength.ToString & " / " & mailData.Length.ToString

        statusStrip1.Refresh()
    End Sub

    Private Sub PopClient_MessageReceive(ByVal sender As Object, ByVal e As MessageArgs)
        ' Client events may arrive on another thread, so Invoke calls this handler again on the UI
        ' thread before the RichTextBox is touched.
        If InvokeRequired Then
            Invoke(New MessageReceiveHandler(AddressOf PopClient_MessageReceive), New Object() {sender, e})
            Return
        End If

        richTextBox1.SelectionColor = Color.Blue
        richTextBox1.AppendText(e.Message)

        richTextBox1.Focus()
        richTextBox1.Refresh()
    End Sub


    Private Sub PopClient_MessageSend(ByVal sender As Object, ByVal e As MessageArgs)
        If InvokeRequired Then
            Invoke(New MessageSendHandler(AddressOf PopClient_MessageSend), New Object() {sender, e})
            Return
        End If

        ' Outgoing commands are shown in red, in contrast to the blue replies.
        richTextBox1.SelectionColor = Color.Red
        richTextBox1.AppendText(e.Message)

        richTextBox1.Focus()
        richTextBox1.Refresh()
    End Sub

    Private Sub PopClient_CertificateValidation(ByVal sender As Object, ByVal e As CertificateValidationArgs)
        e.Cancel = False
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：メール　返信メニュークリック
    '　引数：ボタンクリックイベント
    '　説明：メールの返信作成画面へ遷移
    '
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' A value of -1 means nothing is selected; it is replaced only when a row is selected.
        Dim reply_selectindex As Integer = -1

        If listView1.SelectedItems.Count > 0 Then 'メールが選択されているかを調べる
            reply_selectindex = listView1.SelectedItems(0).Index
            ' The row index is saved before the selection is cleared, so the address is read from
            ' the saved index.
            listView1.SelectedItems.Clear()
            Dim mailmake As New メール送信画面フォーム(Me)
            mailmake.Text = "マウスｄｅメール　メールの返信作成画面"
            mailmake.textToAddress.Text = listView1.Items(reply_selectindex).SubItems(1).Text
            mailmake.ShowDialog()
            mailmake.Dispose()

        Else
            MessageBox.Show("メールが選択されていません。" & vbCrLf & "受信済みメールからメールを選択してください。")
        End If
    End Sub

    Private Sub 基本画面フォーム_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：フォームロード
    '　引数：イベント
    '　説明：　外部設定情報の読み出し処理
    '
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub 基本画面フォーム_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.SelectedIndex = 9
        ' With owner drawing, every tab is painted by TabControl1_DrawItem, which is attached on
        ' the next line.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl1.DrawItem, AddressOf TabControl1_DrawItem

        Dim tr As System.IO.TextReader
        Dim s As String

        ' The count file holds a usage counter. A value of 8 or more, or a negative value, sets
        ' the trial-not-usable text, runs reset.bat and closes the form; CInt throws if the line
        ' is not numeric.
        tr = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\count", System.Text.Encoding.Default)
        s = tr.ReadLine()
        count = CInt(s)
        tr.Close()

        If count >= 8 Then
            SplashScreen1.Version.Text = "体験版使用不可"
            Diagnostics.Process.Start(Application.StartupPath & "\reset.bat")
            Close()
        End If

        If count < 0 Then
            SplashScreen1.Version.Text = "体験版使用不可"
            Diagnostics.Process.Start(Application.StartupPath & "\reset.bat")
            Close()
        End If

        Try
            設定画面フォーム.DecryptFile(Application.StartupPath & "\config.dat", "!20100824#")
            tr = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\config.dat.txt", System.Text.Encoding.Default)
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = CType(CInt(tr.ReadLine), String)
            Port = CInt(tr.ReadLine())
            s = tr.ReadLine()
            ss_address = tr.ReadLine()
            ss_userid = tr.ReadLine()
            ss_password = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()

            Dim tmp As String = tr.ReadLine()
            ' Any value other than exactly True or False leaves flg_maildelete unchanged.
            If tmp = "True" Then
                flg_maildelete = True
            ElseIf tmp = "False" Then
                flg_maildelete = False
            End If

        Catch ex As Exception
            MessageBox.Show("エラー番号004:設定情報の読み出しに失敗しました。")
        Finally
            ' Before the read above, tr still holds the closed reader of the count file.
            tr.Close()
        End Try

        ' The file is removed whether or not the read above succeeded, where the decryption made it.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\config.dat.txt") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\config.dat.txt")
        End If

        ' Reset first, so that a failed read gives 0 and an empty list instead of a stale number.
        count_in = 0
        Try
            tr = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\count_in", System.Text.Encoding.Default)
            count_in = CInt(tr.ReadLine())
            tr.Close()
        Catch ex As Exception
            MessageBox.Show("エラー番号010:count_inファイルの読み出しに失敗しました。")
        End Try

        '以下、起動時送受信ファイル列挙処理

        listView1.Items.Clear()
        Dim j As Integer
        Dim k As Integer = 0
        Try
            ' Uses the same newest-first mapping as button1_Click, but here a single unreadable
            ' file ends the whole loop, and in_mail_lastindex is then not updated.
            For j = count_in To 1 Step -1
                If Not 共通モジュール.exist_delete_in(j) Then
                    tr = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\inbox\maildata\" & j & ".mld", System.Text.Encoding.Default)
                    Dim lines(2) As String
                    lines(0) = tr.ReadLine()
                    lines(1) = tr.ReadLine()
                    lines(2) = tr.ReadLine()
                    listView1.Items.Add(New ListViewItem(lines))
                    k += 1
                    in_mail_index(k) = j
                    tr.Close()
                End If

            Next j
            in_mail_lastindex = k
        Catch ex As Exception
            MessageBox.Show("エラー:受信済みメールの読み出しに失敗しました。")
        End Try

        ' The sent mails use the same scheme with the outbox folder, count_out and out_mail_index.
        count_out = 0
        Try
            tr = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\count_out", System.Text.Encoding.Default)
            count_out = CInt(tr.ReadLine())
            tr.Close()
        Catch ex As Exception
            MessageBox.Show("エラー:count_outファイルの読み出しに失敗しました。")
        End Try

        ListView2.Items.Clear()
        k = 0
        Try
            For j = count_out To 1 Step -1
                If Not 共通モジュール.exist_delete_out(j) Then
                    tr = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\outbox\maildata\" & j & ".mld", System.Text.Encoding.Default)
                    Dim lines(2) As String
                    lines(0) = tr.ReadLine()
                    lines(1) = tr.ReadLine()
                    lines(2) = tr.ReadLine()
                    ListView2.Items.Add(New ListViewItem(lines))
                    k += 1
                    out_mail_index(k) = j
                    tr.Close()
                End If
            Next j
            out_mail_lastindex = k
        Catch ex As Exception
            MessageBox.Show("エラー:送信済みメールの読み出しに失敗しました。")
        End Try

    End Sub

    ''' <summary>
    ''' A selected tab is drawn as black text on cyan and the others as gray on white, with the text
    ''' centered both ways in the tab bounds.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
        Dim tc As TabControl = CType(sender, TabControl)
        Dim s As String = tc.TabPages(e.Index).Text
        Dim b As Brush
        Dim b1 As Brush
        ' Tests the Selected bit alone, because State can combine several flags.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            b = Brushes.Black
            b1 = Brushes.Cyan

        Else
            b = Brushes.Gray
            b1 = Brushes.White
        End If
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.FillRectangle(b1, e.Bounds)
        Dim r As RectangleF = New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
        ' The font and the string format are created for each paint and disposed at the end.
        Dim f As New Font("ＭＳ Ｐゴシック", 11)
        e.Graphics.DrawString(s, f, b, r, sf)
        f.Dispose()
        sf.Dispose()
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：設定ボタンクリック
    '　引数：ボタンクリックイベント
    '　説明：設定画面を表示する
    '
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim config_screen As New 設定画面フォーム
        config_screen.ShowDialog()
        config_screen.Dispose()
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：受信ファイル一覧クリック
    '　引数：インデックスチェンジイベント
    '　説明：受信本文を表示
    '
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub listView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listView1.SelectedIndexChanged

        Dim count_in_filename As String
        Dim s As String

        ' The event also fires when the selection is cleared, and then there is no row to show.
        If listView1.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ' List rows are 0-based while in_mail_index is 1-based. Example: row 0 gives
        ' in_mail_index(1), such as 8, and so the file "8.mld".
        count_in_filename = in_mail_index(listView1.SelectedItems(0).Index + 1) & ".mld"

        Try
            Dim tr As System.IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\inbox\maildata\" & count_in_filename, System.Text.Encoding.Default)
            ' The first three lines are the list columns, so they are skipped, and the rest of the
            ' file is the body.
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()

            Dim s2 As String = tr.ReadToEnd()

            tr.Close()
            textBox1.Text = s2
        Catch ex As Exception
            MessageBox.Show("エラー:受信済みメール本文の読み出しに失敗しました。")
        End Try

        'add 09/02/02
        '添付ファイルオープン

        Dim filename As String
        filename = in_mail_index(listView1.SelectedItems(0).Index + 1)

        ' The folder exists only if attachments were saved when the mail was received. The chosen
        ' file is opened with Process.Start, which uses the program associated with its type.
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\inbox\attach\" & filename) Then
            If MessageBox.Show("このメールには添付ファイルがあります。" & vbCrLf & "開きますか？", "選択", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Using Openfiledialog1 As New OpenFileDialog
                    Openfiledialog1.Title = "開きたい添付ファイルを選択してください。"
                    Openfiledialog1.InitialDirectory = Application.StartupPath & "\inbox\attach\" & filename
                    If Openfiledialog1.ShowDialog() = DialogResult.OK Then
                        System.Diagnostics.Process.Start(Openfiledialog1.FileName)
                    End If
                End Using
            End If
        End If
        'add 09/02/02 　ここまで

    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    '　機能：ファイル削除ボタンクリック
    '　引数：ボタンクリックイベント
    '　説明：受信済みメール一覧及び送信済みメール一覧のファイルを削除する処理
    '
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' flg_selectedtab mirrors the TabControl index: 0 acts on the received list and 1 on the
        ' sent list.
        If flg_selectedtab = 0 Then
            If listView1.SelectedItems.Count > 0 Then
                Try
                    ' The mail number is appended in append mode; the .mld file stays on disk, and
                    ' exist_delete_in is what keeps it out of later listings.
                    Dim tw As System.IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\delete_in", True, System.Text.Encoding.Default)
                    Dim filename As String = in_mail_index(listView1.SelectedItems(0).Index + 1)
                    tw.WriteLine(filename)
                    tw.Close()
                Catch ex As Exception
                    MessageBox.Show("エラー:削除ファイル情報の保存に失敗しました。")
                End Try
                ' Removes the entry from the index. Example: rows 8, 6, 5, 4, 2 (lastindex 5),
                ' deleting row index 1 (mail 6): lastindex becomes 4 and k = 2 to 4 copies 5, 4
                ' and 2 down, leaving 8, 5, 4, 2.
                in_mail_lastindex = in_mail_lastindex - 1

                Dim k As Integer
                For k = listView1.SelectedItems(0).Index + 1 To in_mail_lastindex
                    in_mail_index(k) = in_mail_index(k + 1)
                Next k


                Dim selectedItem As System.Windows.Forms.ListViewItem
                For Each selectedItem In listView1.SelectedItems
                    listView1.Items.Remove(selectedItem)
                Next selectedItem
                listView1.EndUpdate()
            Else

                MessageBox.Show("メールが選択されていません。" & vbCrLf & "受信済みメールからメールを選択してください。")
            End If
        ElseIf flg_selectedtab = 1 Then
            If ListView2.SelectedItems.Count > 0 Then
                Try
                    Dim tw As System.IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\delete_out", True, System.Text.Encoding.Default)
                    Dim filename As String = out_mail_index(ListView2.SelectedItems(0).Index + 1)
                    tw.WriteLine(filename)
                    tw.Close()
                Catch ex As Exception
                    MessageBox.Show("エラー:削除ファイル情報の保存に失敗しました。")
                End Try
                ' Same shift as for the received list, applied to out_mail_index and
                ' out_mail_lastindex.
                out_mail_lastindex = out_mail_lastindex - 1

                Dim k As Integer
                For k = ListView2.SelectedItems(0).Index + 1 To out_mail_lastindex
                    out_mail_index(k) = out_mail_index(k + 1)
                Next k

                Dim selectedItem As System.Windows.Forms.ListViewItem
                For Each selectedItem In ListView2.SelectedItems
                    ListView2.Items.Remove(selectedItem)
                Next selectedItem
                ListView2.EndUpdate()
            Else
                MessageBox.Show("メールが選択されていません。" & vbCrLf & "送信済みメールからメールを選択してください。")
            End If
        End If
    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        If ListView2.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Dim count_out_filename As String
        Dim s As String

        ' The same 0-based to 1-based mapping as the received list, here through out_mail_index
        ' into the outbox folder.
        count_out_filename = out_mail_index(ListView2.SelectedItems(0).Index + 1) & ".mld"

        Try
            Dim tr As System.IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\outbox\maildata\" & count_out_filename, System.Text.Encoding.Default)
            s = tr.ReadLine()
            s = tr.ReadLine()
            s = tr.ReadLine()

            Dim s2 As String = tr.ReadToEnd()

            tr.Close()
            textBox1.Text = s2
        Catch ex As Exception
            MessageBox.Show("エラー:送信済みメール本文の読み出しに失敗しました。")
        End Try


    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------
    '
    ' 　　機能：メールを一覧に追加するためのクラス
    ' 　　引数：MailData：メール : カウントイン
    '　　　説明：listView1.Items.Add(New MailItem(mailData, f_count))を実行するとクラス内の情報を表示するようになっている
    ' 
    '----------------------------------------------------------------------------------------------------------------------------------
    Public Class MailItem
        Inherits ListViewItem
        ''' <summary>
        ''' The server message this row was built from.
        ''' </summary>
        Public MailData As MailData
        ''' <summary>
        ''' Stays False until the .mld write succeeds; button1_Click deletes a message from the
        ''' server only when this is True.
        ''' </summary>
        Public Saved As Boolean

        ''' <summary>
        ''' f_count is the mail number used for the file name. If the header cannot be read, the
        ''' item is left without text and no .mld file is written. Saved tells that the file was
        ''' written.
        ''' </summary>
        Public Sub New(ByVal MailData As MailData, ByVal f_count As Integer)
            Me.MailData = MailData

            ' ヘッダを読み込み
            If Not Me.MailData.ReadHeader() Then
                Return
            End If

            ' The header reader supplies the date, From and Subject. The body is read next so that
            ' DataStream holds the full message for the body reader.
            Dim headerReader As New MailReader(Me.MailData.HeaderStream, False)

            ' 本文を読み込み
            MailData.ReadBody()

            Dim mailReader As New MailReader(Me.MailData.DataStream, False)

            ' 項目を設定
            Me.Text = (New Header.DateTime(headerReader)).Value.ToString("yyyy/MM/dd HH:mm:ss")
            SubItems.Add(headerReader.HeaderCollection("From"))
            SubItems.Add(headerReader.HeaderCollection("Subject"))

            Try
                ' The file is opened with append set to False, so an existing file with the same
                ' number is overwritten. The date is written in yyyy/MM/dd HH:mm:ss format, and
                ' the readers rely on the three header lines coming before the body.
                Dim tw As System.IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\inbox\maildata\" & f_count & ".mld", False, System.Text.Encoding.Default)
                tw.WriteLine(Me.Text)
                tw.WriteLine(headerReader.HeaderCollection("From"))
                tw.WriteLine(headerReader.HeaderCollection("Subject"))
                tw.Write(mailReader.MainText)
                tw.Close()
                Saved = True
            Catch ex As Exception
                MessageBox.Show("エラー:受信ファイルの保存に失敗しました。")
            End Try

        End Sub

    End Class


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Records the tab index for Button5_Click.
        flg_selectedtab = TabControl1.SelectedIndex
    End Sub

    ''' <summary>
    ''' 0 for the received tab and 1 for the sent tab; with any other tab selected, the delete
    ''' button does nothing.
    ''' </summary>
    Public flg_selectedtab As Integer
End Class
