Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class 設定画面フォーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panel1 is the swatch whose BackColor Button5 sets from ColorDialog1. Button2 writes neither
    ''' the panel nor the dialog's color into the config file.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

    ''' <summary>
    ''' TextBox3 and TextBox4 are enabled only while CheckBox1 is ticked. Button2 saves them as the
    ''' 10th and 11th lines and reads them back as UserID and Pass. Load repeats this rule after
    ''' filling the controls, because setting Checked to the value it already holds raises no
    ''' CheckedChanged.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = False Then
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        ElseIf CheckBox1.Checked = True Then
            TextBox3.Enabled = True
            TextBox4.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Holding Button1 shows TextBox4 in plain text. The empty string converts to Chr(0), which
    ''' WinForms treats as no masking character. MouseUp puts "*" back, so the text is visible only
    ''' while the button is pressed.
    ''' </summary>
    Private Sub Button1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        TextBox4.PasswordChar = ""
    End Sub

    Private Sub Button1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp
        TextBox4.PasswordChar = "*"
    End Sub


    ''' <summary>
    ''' Same press-to-reveal pattern for TextBox9, which Button2 saves as the 8th line and reads
    ''' back as ss_password.
    ''' </summary>
    Private Sub Button4_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseDown
        TextBox9.PasswordChar = ""
    End Sub

    Private Sub Button4_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseUp
        TextBox9.PasswordChar = "*"
    End Sub


    ''' <summary>
    ''' Saves the form to a 15-line plain-text file named config and encrypts it to config.dat. It
    ''' then deletes config and decrypts config.dat to config.dat.txt. It re-reads that copy into
    ''' the settings fields, deletes it and closes the form. Only a value's position identifies it,
    ''' so the writes here, the reads below and the reads in Load must keep one identical line
    ''' order.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Dim Message As String
        Dim config_line As String
        Dim objConfigReaderStream As System.IO.TextReader = Nothing
        Dim objConfigWriterStream As System.IO.TextWriter = Nothing


        Try
            ' Passing False overwrites any earlier plain file instead of appending.
            ' Encoding.Default is the system ANSI code page, the same encoding used when the
            ' decrypted text is opened below and in Load.
            objConfigWriterStream = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\config", False, System.Text.Encoding.Default)

            ' The first eight lines are, in order, TextBox8, TextBox7, TextBox1, TextBox2,
            ' TextBox6, TextBox5, TextBox10 and TextBox9. The read-back maps them to Message,
            ' FromAddress, ServerPort, Port, Server, ss_address, ss_userid and ss_password, so
            ' TextBox1 and TextBox2 must hold integers.
            objConfigWriterStream.WriteLine(TextBox8.Text)
            objConfigWriterStream.WriteLine(TextBox7.Text)
            objConfigWriterStream.WriteLine(TextBox1.Text)
            objConfigWriterStream.WriteLine(TextBox2.Text)
            objConfigWriterStream.WriteLine(TextBox6.Text)
            objConfigWriterStream.WriteLine(TextBox5.Text)
            objConfigWriterStream.WriteLine(TextBox10.Text)
            objConfigWriterStream.WriteLine(TextBox9.Text)

            ' The 9th line is the literal "True" or "False". Every reader compares exact strings,
            ' so this spelling and case are part of the file format.
            If CheckBox1.Checked = True Then
                objConfigWriterStream.WriteLine("True")
            ElseIf CheckBox1.Checked = False Then
                objConfigWriterStream.WriteLine("False")
            End If

            ' The 10th and 11th lines are written even when CheckBox1 is clear and the boxes are
            ' disabled, so every later line keeps a fixed position.
            objConfigWriterStream.WriteLine(TextBox3.Text)
            objConfigWriterStream.WriteLine(TextBox4.Text)

            ' The 12th line is the auth method name. A line is written only when one of the four
            ' radio buttons is checked. With none checked, nothing is emitted and every later
            ' value would be read one line early.
            If RadioButton1.Checked = True Then
                objConfigWriterStream.WriteLine("CRAM-MD5")
            ElseIf RadioButton2.Checked = True Then
                objConfigWriterStream.WriteLine("LOGIN")
            ElseIf RadioButton3.Checked = True Then
                objConfigWriterStream.WriteLine("PLAIN")
            ElseIf RadioButton4.Checked = True Then
                objConfigWriterStream.WriteLine("AUTO")
            End If

            ' ComboBox1 and ComboBox2 supply the 13th and 14th lines. Any text other than the four
            ' known names writes an empty line, which keeps the line count fixed; readers then
            ' leave their target unchanged.
            If (ComboBox1.Text = "None") Then
                objConfigWriterStream.WriteLine("None")
            ElseIf (ComboBox1.Text = "SSL") Then
                objConfigWriterStream.WriteLine("SSL")
            ElseIf (ComboBox1.Text = "TLS") Then
                objConfigWriterStream.WriteLine("TLS")
            ElseIf (ComboBox1.Text = "TryTLS") Then
                objConfigWriterStream.WriteLine("TryTLS")
            Else
                objConfigWriterStream.WriteLine()
            End If

            If (ComboBox2.Text = "None") Then
                objConfigWriterStream.WriteLine("None")
            ElseIf (ComboBox2.Text = "SSL") Then
                objConfigWriterStream.WriteLine("SSL")
            ElseIf (ComboBox2.Text = "TLS") Then
                objConfigWriterStream.WriteLine("TLS")
            ElseIf (ComboBox2.Text = "TryTLS") Then
                objConfigWriterStream.WriteLine("TryTLS")
            Else
                objConfigWriterStream.WriteLine()
            End If


            ' The 15th and last line is CheckBox2 as "True" or "False", read back as
            ' flg_maildelete.
            If CheckBox2.Checked = True Then
                objConfigWriterStream.WriteLine("True")
            ElseIf CheckBox2.Checked = False Then
                objConfigWriterStream.WriteLine("False")
            End If

            ' Closing here flushes the buffered text to disk before EncryptFile reopens the file
            ' by its path. Without the close, EncryptFile could read an incomplete file.
            objConfigWriterStream.Close()

        Catch ex As Exception
            ' On any write failure, the partial plain file is disposed and deleted. The handler
            ' then returns before encrypting, so config.dat keeps its previous contents and the
            ' form stays open.
            MessageBox.Show("エラー番号001:設定保存に失敗しました。")
            If Not objConfigWriterStream Is Nothing Then
                objConfigWriterStream.Dispose()
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\config") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\config")
            End If
            Return
        End Try

        'ファイルの暗号化
        EncryptFile(Application.StartupPath & "\config", "!20100824#")
        ' Once config.dat has been written, the plain-text config is removed, leaving only the
        ' encrypted copy on disk.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\config")
        ' This message appears before the read-back, so it is shown even if the read-back later
        ' fails with error 004.
        MessageBox.Show("設定内容を暗号化して保存しました。")
        '復号
        DecryptFile(Application.StartupPath & "\config.dat", "!20100824#")

        ' The settings fields are filled from the decrypted file, the same source Load reads, not
        ' directly from the form's controls.
        Try
            objConfigReaderStream = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\config.dat.txt", System.Text.Encoding.Default)

            Message = objConfigReaderStream.ReadLine()
            FromAddress = objConfigReaderStream.ReadLine()
            ' CInt throws on an empty or non-numeric line, for example TextBox1 holding "abc". The
            ' catch then shows error 004. Message and FromAddress are already updated, while
            ' ServerPort and every later field keep their earlier values. A numeric string such as
            ' "25.6" is rounded to 26 rather than rejected.
            ServerPort = CInt(objConfigReaderStream.ReadLine())
            Port = CInt(objConfigReaderStream.ReadLine())

            ' Server takes TextBox6's line; ss_address, ss_userid and ss_password take TextBox5,
            ' TextBox10 and TextBox9.
            Server = objConfigReaderStream.ReadLine()
            ss_address = objConfigReaderStream.ReadLine()
            ss_userid = objConfigReaderStream.ReadLine()
            ss_password = objConfigReaderStream.ReadLine()


            ' If the line is neither "True" nor "False", flg_smtpauth keeps its previous value.
            ' The same holds for every mapped line below.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "True" Then
                flg_smtpauth = True
            ElseIf config_line = "False" Then
                flg_smtpauth = False
            End If


            ' UserID and Pass are read whatever the 9th line says, because the two lines are
            ' always present in the file.
            UserID = objConfigReaderStream.ReadLine()
            Pass = objConfigReaderStream.ReadLine()


            ' These codes do not follow the radio-button order. The codes are AUTO→1, CRAM-MD5→2,
            ' LOGIN→3 and PLAIN→4, while RadioButton1 to RadioButton4 write CRAM-MD5, LOGIN, PLAIN
            ' and AUTO. For example, checking RadioButton4 writes "AUTO", which becomes
            ' flg_smtpauth2 = 1.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "AUTO" Then
                flg_smtpauth2 = 1
            ElseIf config_line = "CRAM-MD5" Then
                flg_smtpauth2 = 2
            ElseIf config_line = "LOGIN" Then
                flg_smtpauth2 = 3
            ElseIf config_line = "PLAIN" Then
                flg_smtpauth2 = 4
            End If

            ' Both SSL/TLS lines use one code table: None→1, SSL→2, TLS→3, TryTLS→4. ComboBox1's
            ' line feeds flg_ssltls_in and ComboBox2's line feeds flg_ssltls. An empty line
            ' matches nothing and leaves the flag unchanged.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "None" Then
                flg_ssltls_in = 1
            ElseIf config_line = "SSL" Then
                flg_ssltls_in = 2
            ElseIf config_line = "TLS" Then
                flg_ssltls_in = 3
            ElseIf config_line = "TryTLS" Then
                flg_ssltls_in = 4
            End If

            config_line = objConfigReaderStream.ReadLine()
            If config_line = "None" Then
                flg_ssltls = 1
            ElseIf config_line = "SSL" Then
                flg_ssltls = 2
            ElseIf config_line = "TLS" Then
                flg_ssltls = 3
            ElseIf config_line = "TryTLS" Then
                flg_ssltls = 4
            End If

            ' The final line, from CheckBox2, sets flg_maildelete.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "True" Then
                flg_maildelete = True
            ElseIf config_line = "False" Then
                flg_maildelete = False
            End If

        Catch ex As Exception
            ' By this point config.dat has already been written, so error 004 concerns only the
            ' refresh of the in-memory settings.
            MessageBox.Show("エラー番号004:設定情報の読み出しに失敗しました。")
        Finally
            ' Finally runs on both the success and failure paths. The reader must be closed before
            ' the decrypted file is deleted below, because Windows refuses to delete a file that
            ' is still open without delete sharing.
            If Not objConfigReaderStream Is Nothing Then
                objConfigReaderStream.Close()
            End If
        End Try

        ' Removes the decrypted plain copy, so config.dat is the only settings file left before
        ' the form closes.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\config.dat.txt")
        Close()

    End Sub

    ''' <summary>
    ''' Fills the controls from config.dat. It decrypts the file to config.dat.txt, reads the same
    ''' 15 lines Button2 writes in the same order, and then deletes the plain copy.
    ''' </summary>
    Private Sub 設定画面_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' The on-screen keyboard starts out sending unshifted letters. ButtonEx235 is the only
        ' shown code that flips this flag afterwards.
        sw_bigalpha = False

        Try
            ' A missing config.dat, or one that fails to decrypt, throws here. Control jumps to
            ' error 002 and every control keeps its designer value.
            DecryptFile(Application.StartupPath & "\config.dat", "!20100824#")
            Dim config_line As String
            Dim objConfigReaderStream As System.IO.TextReader
            objConfigReaderStream = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\config.dat.txt", System.Text.Encoding.Default)

            ' The first eight lines go back into the same eight boxes, in the order Button2 writes
            ' them.
            TextBox8.Text = objConfigReaderStream.ReadLine()
            TextBox7.Text = objConfigReaderStream.ReadLine()
            TextBox1.Text = objConfigReaderStream.ReadLine()
            TextBox2.Text = objConfigReaderStream.ReadLine()
            TextBox6.Text = objConfigReaderStream.ReadLine()
            TextBox5.Text = objConfigReaderStream.ReadLine()
            TextBox10.Text = objConfigReaderStream.ReadLine()
            TextBox9.Text = objConfigReaderStream.ReadLine()

            ' Setting Checked raises CheckedChanged only when the value really changes. The block
            ' after the Try therefore re-applies the enable rule in every case.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "True" Then
                CheckBox1.Checked = True
            ElseIf config_line = "False" Then
                CheckBox1.Checked = False
            End If

            TextBox3.Text = objConfigReaderStream.ReadLine()
            TextBox4.Text = objConfigReaderStream.ReadLine()


            ' An empty or unknown 12th line leaves the radio buttons as the designer set them. The
            ' combo and checkbox lines below behave the same way.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "CRAM-MD5" Then
                RadioButton1.Checked = True
            ElseIf config_line = "LOGIN" Then
                RadioButton2.Checked = True
            ElseIf config_line = "PLAIN" Then
                RadioButton3.Checked = True
            ElseIf config_line = "AUTO" Then
                RadioButton4.Checked = True
            End If


            ' Only the four known names are copied into ComboBox1.Text. An empty 13th line leaves
            ' the combo's current text.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "None" Then
                ComboBox1.Text = "None"
            ElseIf config_line = "SSL" Then
                ComboBox1.Text = "SSL"
            ElseIf config_line = "TLS" Then
                ComboBox1.Text = "TLS"
            ElseIf config_line = "TryTLS" Then
                ComboBox1.Text = "TryTLS"
            End If


            config_line = objConfigReaderStream.ReadLine()
            If config_line = "None" Then
                ComboBox2.Text = "None"
            ElseIf config_line = "SSL" Then
                ComboBox2.Text = "SSL"
            ElseIf config_line = "TLS" Then
                ComboBox2.Text = "TLS"
            ElseIf config_line = "TryTLS" Then
                ComboBox2.Text = "TryTLS"
            End If

            ' The 15th line sets CheckBox2.
            config_line = objConfigReaderStream.ReadLine()
            If config_line = "True" Then
                CheckBox2.Checked = True
            ElseIf config_line = "False" Then
                CheckBox2.Checked = False
            End If

            objConfigReaderStream.Close()

        Catch ex As Exception
            MessageBox.Show("エラー番号002:設定情報の読み出しに失敗しました。")
        End Try

        ' Runs whether or not loading succeeded, so TextBox3 and TextBox4 end up enabled exactly
        ' when CheckBox1 is checked.
        If CheckBox1.Checked = False Then
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        ElseIf CheckBox1.Checked = True Then
            TextBox3.Enabled = True
            TextBox4.Enabled = True
        End If

        ' Guarded by FileExists because the decrypted file is absent when DecryptFile failed
        ' before creating it.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\config.dat.txt") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\config.dat.txt")
        End If

    End Sub

#Region "ファイルの暗号化"
    ''' <summary>
    ''' Encrypts with DES in the provider's default CBC mode and PKCS7 padding. The source bytes are
    ''' read from StartupPath\config, and the output path is fileName &amp; ".dat". Button2 passes
    ''' that same config path, producing config.dat.
    ''' </summary>
    Public Shared Sub EncryptFile(ByVal fileName As String, ByVal key As String)
        Dim srcBytes() As Byte
        Using fs As New FileStream(Application.StartupPath & "\config", FileMode.Open, FileAccess.Read)
            ' ReDim to Length - 1 gives an array of exactly Length elements. An empty file gives a
            ' zero-length array, and the cipher still emits one 8-byte padding block.
            ReDim srcBytes(CInt(fs.Length - 1))
            fs.Read(srcBytes, 0, srcBytes.Length)

        End Using

        ' DES takes an 8-byte key and an 8-byte IV. Both are derived here from the UTF-8 bytes of
        ' key, and DecryptFile must derive them identically or decryption fails.
        Dim agt As New DESCryptoServiceProvider()

        Dim keyBytes() As Byte = Encoding.UTF8.GetBytes(key)
        ' The target size comes from agt.Key.Length, which is 8 for DES, so the derivation follows
        ' whatever length the provider reports.
        agt.Key = ResizeBytesArray(keyBytes, agt.Key.Length)
        ' The IV is filled from the same key bytes, so it has the same size and the same contents
        ' as the key.
        agt.IV = ResizeBytesArray(keyBytes, agt.IV.Length)


        Dim encFileName As String = fileName & ".dat"
        ' FileMode.Create replaces any existing .dat file. The inner Using must end before the
        ' outer one, because disposing the CryptoStream writes the final padded block into
        ' fsEncrypted. For example, 13 input bytes become 16 on disk, and 16 become 24.
        Using fsEncrypted As New FileStream(encFileName, FileMode.Create, FileAccess.Write)
            Dim encryptor As ICryptoTransform = agt.CreateEncryptor()
            Using cStream As New CryptoStream(fsEncrypted, encryptor, CryptoStreamMode.Write)
                cStream.Write(srcBytes, 0, srcBytes.Length)
            End Using
        End Using
    End Sub 'EncryptFile

#End Region

    ''' <summary>
    ''' Fits bytes into exactly newSize bytes. Shorter input is copied to the front and the rest
    ''' stays zero, so 5 bytes into 8 leaves positions 5–7 at 0. Longer input is folded with XOR,
    ''' wrapping j back to 0. For example, 10 bytes into 8 gives newBytes(0) = b0 Xor b8,
    ''' newBytes(1) = b1 Xor b9, and positions 2–7 hold b2 to b7 unchanged.
    ''' </summary>
    Private Shared Function ResizeBytesArray(ByVal bytes() As Byte, ByVal newSize As Integer) As Byte()
        Dim newBytes(newSize - 1) As Byte
        If bytes.Length <= newSize Then
            For i As Integer = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next i
        Else
            Dim j As Integer = 0
            For i As Integer = 0 To bytes.Length - 1
                ' newBytes starts as all zeros, so the first pass over each slot just copies.
                ' Later passes mix the overflow bytes into the earlier slots.
                newBytes(j) = newBytes(j) Xor bytes(i)
                j += 1
                If j >= newBytes.Length Then
                    j = 0
                End If
            Next i
        End If
        Return newBytes
    End Function 'ResizeBytesArray

#Region "ファイルの復号化"
    ''' <summary>
    ''' Mirrors EncryptFile: it uses the same key derivation, then streams fileName through a
    ''' decrypting CryptoStream and writes the plaintext beside it. A wrong key or a damaged file
    ''' throws during the read, usually when the padding is checked at the end. Load's Try catches
    ''' that exception.
    ''' </summary>
    Public Shared Sub DecryptFile(ByVal fileName As String, ByVal key As String)
        Dim agt As New DESCryptoServiceProvider()

        ' Must match EncryptFile's derivation byte for byte. Any other key or IV makes the padding
        ' check fail and the read throw.
        Dim keyBytes() As Byte = Encoding.UTF8.GetBytes(key)
        agt.Key = ResizeBytesArray(keyBytes, agt.Key.Length)
        agt.IV = ResizeBytesArray(keyBytes, agt.IV.Length)


        ' fs and cStream are not in Using blocks. Disposing srIn below closes cStream, which in
        ' turn closes fs.
        Dim fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
        Dim decryptor As ICryptoTransform = agt.CreateDecryptor()
        Dim cStream As New CryptoStream(fs, decryptor, CryptoStreamMode.Read)

        Dim decFileName As String


        ' A name ending in ".txt" (any case) loses that suffix, and any other name gains it. For
        ' example, "config.dat" becomes "config.dat.txt" and "notes.TXT" becomes "notes".
        If fileName.ToLower().EndsWith(".txt") Then
            decFileName = fileName.Substring(0, fileName.Length - 4)
        Else
            decFileName = fileName & ".txt"
        End If

        ' ReadToEnd decodes the whole plaintext as Shift_JIS into memory at once, and the writer
        ' re-encodes it as Shift_JIS. False replaces any existing output file.
        Using fsOut As New StreamWriter(decFileName, False, System.Text.Encoding.GetEncoding("sjis"))
            Using srIn As New StreamReader(cStream, System.Text.Encoding.GetEncoding("sjis"))
                fsOut.Write(srIn.ReadToEnd())
                fsOut.Flush()
                srIn.Close()
            End Using
            fsOut.Close()
        End Using

        cStream.Close()
        fs.Close()
    End Sub 'DecryptFile
#End Region

    ''' <summary>
    ''' Closes without writing anything. Only Button2 saves, so edits made since Load are dropped.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub

    ''' <summary>
    ''' Types a letter into the window that has keyboard focus, using Win32 keybd_event. Flag
    ''' &amp;H2 is KEYEVENTF_KEYUP, so each keystroke is a press followed by a release. Keys.A is
    ''' the same virtual key in both cases; uppercase comes only from wrapping it in Shift when
    ''' sw_bigalpha is True.
    ''' </summary>
    Private Sub ButtonEx269_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx269.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.A, 0, 0, 0)
            win32api.keybd_event(Keys.A, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            ' Shift must go down before the letter and come up after it. Any other order sends a
            ' lowercase letter or leaves Shift held down.
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.A, 0, 0, 0)
            win32api.keybd_event(Keys.A, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        ' Pauses the UI thread for 10 ms after the keystroke. Every key handler below ends the
        ' same way.
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Switches the on-screen keyboard between letter cases. It first sends a press and release of
    ''' virtual key &amp;HF0. It then updates sw_bigalpha, its own caption and the images on
    ''' ButtonEx269 (A) through ButtonEx244 (Z), choosing the direction from its current caption.
    ''' </summary>
    Private Sub ButtonEx235_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx235.Click

        win32api.keybd_event(&HF0, 0, 0, 0)
        win32api.keybd_event(&HF0, 0, &H2S, 0)
        Threading.Thread.Sleep(10)


        ' The caption records the state: "大文字" means letters are currently lowercase, so this
        ' press switches to uppercase. Any other caption changes nothing beyond the key already
        ' sent above.
        If ButtonEx235.Text = "大文字" Then
            sw_bigalpha = True

            ButtonEx235.Text = "小文字"
            ButtonEx269.Image = My.Resources.Resource2.A
            ButtonEx268.Image = My.Resources.Resource2.B
            ButtonEx267.Image = My.Resources.Resource2.C
            ButtonEx266.Image = My.Resources.Resource2.D
            ButtonEx265.Image = My.Resources.Resource2.E
            ButtonEx264.Image = My.Resources.Resource2.F
            ButtonEx263.Image = My.Resources.Resource2.G
            ButtonEx262.Image = My.Resources.Resource2.H
            ButtonEx261.Image = My.Resources.Resource2.I
            ButtonEx260.Image = My.Resources.Resource2.J
            ButtonEx259.Image = My.Resources.Resource2.K
            ButtonEx258.Image = My.Resources.Resource2.L
            ButtonEx257.Image = My.Resources.Resource2.M
            ButtonEx256.Image = My.Resources.Resource2.N
            ButtonEx255.Image = My.Resources.Resource2.O
            ButtonEx254.Image = My.Resources.Resource2.P
            ButtonEx253.Image = My.Resources.Resource2.Q
            ButtonEx252.Image = My.Resources.Resource2.R
            ButtonEx251.Image = My.Resources.Resource2.S
            ButtonEx250.Image = My.Resources.Resource2.T
            ButtonEx249.Image = My.Resources.Resource2.U
            ButtonEx248.Image = My.Resources.Resource2.V
            ButtonEx247.Image = My.Resources.Resource2.W
            ButtonEx246.Image = My.Resources.Resource2.X
            ButtonEx245.Image = My.Resources.Resource2.Y
            ButtonEx244.Image = My.Resources.Resource2.Z
        ElseIf ButtonEx235.Text = "小文字" Then
            sw_bigalpha = False
            ButtonEx235.Text = "大文字"
            ButtonEx269.Image = My.Resources.Resource2.AA
            ButtonEx268.Image = My.Resources.Resource2.bb
            ButtonEx267.Image = My.Resources.Resource2.cc
            ButtonEx266.Image = My.Resources.Resource2.dd
            ButtonEx265.Image = My.Resources.Resource2.ee
            ButtonEx264.Image = My.Resources.Resource2.ff
            ButtonEx263.Image = My.Resources.Resource2.gg
            ButtonEx262.Image = My.Resources.Resource2.hh
            ButtonEx261.Image = My.Resources.Resource2.ii
            ButtonEx260.Image = My.Resources.Resource2.jj
            ButtonEx259.Image = My.Resources.Resource2.kk
            ButtonEx258.Image = My.Resources.Resource2.ll
            ButtonEx257.Image = My.Resources.Resource2.mm
            ButtonEx256.Image = My.Resources.Resource2.nn
            ButtonEx255.Image = My.Resources.Resource2.oo
            ButtonEx254.Image = My.Resources.Resource2.pp
            ButtonEx253.Image = My.Resources.Resource2.qq
            ButtonEx252.Image = My.Resources.Resource2.rr
            ButtonEx251.Image = My.Resources.Resource2.ss
            ButtonEx250.Image = My.Resources.Resource2.tt
            ButtonEx249.Image = My.Resources.Resource2.uu
            ButtonEx248.Image = My.Resources.Resource2.vv
            ButtonEx247.Image = My.Resources.Resource2.ww
            ButtonEx246.Image = My.Resources.Resource2.xx
            ButtonEx245.Image = My.Resources.Resource2.yy
            ButtonEx244.Image = My.Resources.Resource2.zz
        End If
    End Sub

    ''' <summary>
    ''' ButtonEx268 through ButtonEx244 repeat ButtonEx269's pattern for B through Z, one letter per
    ''' button, with the button number falling as the letter rises.
    ''' </summary>
    Private Sub ButtonEx268_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx268.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.B, 0, 0, 0)
            win32api.keybd_event(Keys.B, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.B, 0, 0, 0)
            win32api.keybd_event(Keys.B, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx267_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx267.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.C, 0, 0, 0)
            win32api.keybd_event(Keys.C, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.C, 0, 0, 0)
            win32api.keybd_event(Keys.C, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx266_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx266.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.D, 0, 0, 0)
            win32api.keybd_event(Keys.D, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.D, 0, 0, 0)
            win32api.keybd_event(Keys.D, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx265_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx265.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.E, 0, 0, 0)
            win32api.keybd_event(Keys.E, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.E, 0, 0, 0)
            win32api.keybd_event(Keys.E, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx264_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx264.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.F, 0, 0, 0)
            win32api.keybd_event(Keys.F, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.F, 0, 0, 0)
            win32api.keybd_event(Keys.F, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx263_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx263.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.G, 0, 0, 0)
            win32api.keybd_event(Keys.G, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.G, 0, 0, 0)
            win32api.keybd_event(Keys.G, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx262_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx262.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.H, 0, 0, 0)
            win32api.keybd_event(Keys.H, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.H, 0, 0, 0)
            win32api.keybd_event(Keys.H, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Same pattern for I. Only the Keys value differs between these handlers, so adding a key
    ''' means copying one handler and changing that value.
    ''' </summary>
    Private Sub ButtonEx261_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx261.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.I, 0, 0, 0)
            win32api.keybd_event(Keys.I, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.I, 0, 0, 0)
            win32api.keybd_event(Keys.I, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx260_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx260.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.J, 0, 0, 0)
            win32api.keybd_event(Keys.J, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.J, 0, 0, 0)
            win32api.keybd_event(Keys.J, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx259_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx259.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.K, 0, 0, 0)
            win32api.keybd_event(Keys.K, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.K, 0, 0, 0)
            win32api.keybd_event(Keys.K, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx258_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx258.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.L, 0, 0, 0)
            win32api.keybd_event(Keys.L, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.L, 0, 0, 0)
            win32api.keybd_event(Keys.L, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx257_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx257.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.M, 0, 0, 0)
            win32api.keybd_event(Keys.M, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.M, 0, 0, 0)
            win32api.keybd_event(Keys.M, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx256_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx256.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.N, 0, 0, 0)
            win32api.keybd_event(Keys.N, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.N, 0, 0, 0)
            win32api.keybd_event(Keys.N, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx255_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx255.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.O, 0, 0, 0)
            win32api.keybd_event(Keys.O, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.O, 0, 0, 0)
            win32api.keybd_event(Keys.O, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx254_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx254.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.P, 0, 0, 0)
            win32api.keybd_event(Keys.P, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.P, 0, 0, 0)
            win32api.keybd_event(Keys.P, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx253_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx253.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.Q, 0, 0, 0)
            win32api.keybd_event(Keys.Q, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.Q, 0, 0, 0)
            win32api.keybd_event(Keys.Q, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx252_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx252.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.R, 0, 0, 0)
            win32api.keybd_event(Keys.R, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.R, 0, 0, 0)
            win32api.keybd_event(Keys.R, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx251_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx251.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.S, 0, 0, 0)
            win32api.keybd_event(Keys.S, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.S, 0, 0, 0)
            win32api.keybd_event(Keys.S, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx250_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx250.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.T, 0, 0, 0)
            win32api.keybd_event(Keys.T, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.T, 0, 0, 0)
            win32api.keybd_event(Keys.T, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx249_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx249.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.U, 0, 0, 0)
            win32api.keybd_event(Keys.U, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.U, 0, 0, 0)
            win32api.keybd_event(Keys.U, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx248_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx248.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.V, 0, 0, 0)
            win32api.keybd_event(Keys.V, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.V, 0, 0, 0)
            win32api.keybd_event(Keys.V, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx247_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx247.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.W, 0, 0, 0)
            win32api.keybd_event(Keys.W, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.W, 0, 0, 0)
            win32api.keybd_event(Keys.W, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx246_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx246.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.X, 0, 0, 0)
            win32api.keybd_event(Keys.X, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.X, 0, 0, 0)
            win32api.keybd_event(Keys.X, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx245_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx245.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.Y, 0, 0, 0)
            win32api.keybd_event(Keys.Y, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.Y, 0, 0, 0)
            win32api.keybd_event(Keys.Y, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Z is the last letter key. ButtonEx235 swaps ButtonEx244's image along with the others.
    ''' </summary>
    Private Sub ButtonEx244_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx244.Click
        If sw_bigalpha = False Then
            win32api.keybd_event(Keys.Z, 0, 0, 0)
            win32api.keybd_event(Keys.Z, 0, &H2S, 0)
        ElseIf sw_bigalpha = True Then
            win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
            win32api.keybd_event(Keys.Z, 0, 0, 0)
            win32api.keybd_event(Keys.Z, 0, &H2S, 0)
            win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        End If
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Unshifted OEM key sent as is. Which character appears depends on the active keyboard layout.
    ''' </summary>
    Private Sub ButtonEx215_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx215.Click
        win32api.keybd_event(Keys.OemPeriod, 0, 0, 0)
        win32api.keybd_event(Keys.OemPeriod, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx216_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx216.Click
        win32api.keybd_event(Keys.Oem1, 0, 0, 0)
        win32api.keybd_event(Keys.Oem1, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Shifted OEM key, using the same Shift-around-key order as the uppercase letters.
    ''' </summary>
    Private Sub ButtonEx217_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx217.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem102, 0, 0, 0)
        win32api.keybd_event(Keys.Oem102, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Oemtilde with Shift; ButtonEx228 sends the same key without Shift.
    ''' </summary>
    Private Sub ButtonEx219_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx219.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oemtilde, 0, 0, 0)
        win32api.keybd_event(Keys.Oemtilde, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx220_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx220.Click
        win32api.keybd_event(Keys.Oemcomma, 0, 0, 0)
        win32api.keybd_event(Keys.Oemcomma, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx221_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx221.Click
        win32api.keybd_event(Keys.Oemplus, 0, 0, 0)
        win32api.keybd_event(Keys.Oemplus, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Oem7 without Shift; ButtonEx224 sends the same key with Shift to get that key's second
    ''' character.
    ''' </summary>
    Private Sub ButtonEx222_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx222.Click
        win32api.keybd_event(Keys.Oem7, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Oem5 with Shift; ButtonEx227 sends the unshifted form.
    ''' </summary>
    Private Sub ButtonEx223_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx223.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem5, 0, 0, 0)
        win32api.keybd_event(Keys.Oem5, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx224_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx224.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, 0, 0)
        win32api.keybd_event(Keys.Oem7, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx225_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx225.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.OemQuestion, 0, 0, 0)
        win32api.keybd_event(Keys.OemQuestion, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' ButtonEx226 and ButtonEx229 to ButtonEx234 send Shift with digit keys D1, D3, D5, D6, D4, D2
    ''' and D7. Each produces the layout's shifted symbol for that digit.
    ''' </summary>
    Private Sub ButtonEx226_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx226.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D1, 0, 0, 0)
        win32api.keybd_event(Keys.D1, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx227_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx227.Click
        win32api.keybd_event(Keys.Oem5, 0, 0, 0)
        win32api.keybd_event(Keys.Oem5, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx228_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx228.Click
        win32api.keybd_event(Keys.Oemtilde, 0, 0, 0)
        win32api.keybd_event(Keys.Oemtilde, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx229_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx229.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D3, 0, 0, 0)
        win32api.keybd_event(Keys.D3, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx230_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx230.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D5, 0, 0, 0)
        win32api.keybd_event(Keys.D5, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx231_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx231.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D6, 0, 0, 0)
        win32api.keybd_event(Keys.D6, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx232_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx232.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D4, 0, 0, 0)
        win32api.keybd_event(Keys.D4, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx233_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx233.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D2, 0, 0, 0)
        win32api.keybd_event(Keys.D2, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    Private Sub ButtonEx234_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx234.Click
        win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
        win32api.keybd_event(Keys.D7, 0, 0, 0)
        win32api.keybd_event(Keys.D7, 0, &H2S, 0)
        win32api.keybd_event(Keys.ShiftKey, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Sends Delete, removing the character after the caret in the focused box.
    ''' </summary>
    Private Sub ButtonEx9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx9.Click
        win32api.keybd_event(Keys.Delete, 0, 0, 0)
        win32api.keybd_event(Keys.Delete, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Sends Backspace, removing the character before the caret.
    ''' </summary>
    Private Sub ButtonEx10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEx10.Click
        win32api.keybd_event(Keys.Back, 0, 0, 0)
        win32api.keybd_event(Keys.Back, 0, &H2S, 0)
        Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Only OK applies the picked color; Cancel leaves Panel1 unchanged.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Panel1.BackColor = ColorDialog1.Color
        End If
    End Sub

End Class
