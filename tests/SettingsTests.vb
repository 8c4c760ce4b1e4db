Imports System.Reflection

''' <summary>The settings screen, opened by 設定 on the main screen.</summary>
Public Class SettingsTests
    Inherits UiTest

    ''' <summary>A value of the program's common module, which receiving and sending read.</summary>
    Private Shared Function Common(ByVal name As String) As Object
        ' Reads a public Shared field of rennenex.共通モジュール by reflection; GetValue takes Nothing
        ' because the field is static, and a missing type or field makes the chain throw.
        Return GetType(基本画面フォーム).Assembly.GetType("rennenex.共通モジュール").GetField(name, BindingFlags.Static Or BindingFlags.Public).GetValue(Nothing)
    End Function

    Private Shared Sub InSettings(ByVal act As Action(Of 設定画面フォーム))
        Dim main As 基本画面フォーム = StartMain()
        ' Button7 on the main screen opens the settings screen, which act then drives.
        Modal(Of 設定画面フォーム)(Sub() Click(main, "Button7"), act)
    End Sub

    Private Shared Function Field(ByVal settings As 設定画面フォーム, ByVal name As String) As TextBox
        Return Part(Of TextBox)(settings, name)
    End Function

    <Test()>
    Public Sub OpensWithTheShippedSettings()
        InSettings(Sub(settings)
                       ' TextBox1 is the SMTP port (25) and TextBox2 the POP port (110), as the
                       ' saved values below show.
                       Assert.AreEqual("25", Field(settings, "TextBox1").Text)
                       Assert.AreEqual("110", Field(settings, "TextBox2").Text)
                       Assert.AreEqual("", Field(settings, "TextBox6").Text)
                       Assert.IsFalse(Part(Of CheckBox)(settings, "CheckBox1").Checked)
                       ' With SMTP authentication off, its user and password fields are disabled.
                       Assert.IsFalse(Field(settings, "TextBox3").Enabled)
                       Assert.IsFalse(Field(settings, "TextBox4").Enabled)
                       ' RadioButton4 starts checked, and both security lists start at None.
                       Assert.IsTrue(Part(Of RadioButton)(settings, "RadioButton4").Checked)
                       Assert.AreEqual("None", Part(Of ComboBox)(settings, "ComboBox1").Text)
                       Assert.AreEqual("None", Part(Of ComboBox)(settings, "ComboBox2").Text)
                       Assert.IsFalse(Part(Of CheckBox)(settings, "CheckBox2").Checked)
                   End Sub)
        ' The settings are read by way of a decrypted config.dat.txt, and that file must be gone
        ' once the screen is open.
        Assert.IsFalse(File.Exists(DataPath("config.dat.txt")), "the decrypted file is removed")
    End Sub

    <Test()>
    Public Sub SaveWritesTheSettingsThatReceivingAndSendingUse()
        InSettings(Sub(settings)
                       Field(settings, "TextBox8").Text = "Taro"
                       Field(settings, "TextBox7").Text = "taro@localhost"
                       Field(settings, "TextBox1").Text = "2525"
                       Field(settings, "TextBox2").Text = "1110"
                       Field(settings, "TextBox6").Text = "smtp.localhost"
                       Field(settings, "TextBox5").Text = "pop.localhost"
                       Field(settings, "TextBox10").Text = "taro"
                       Field(settings, "TextBox9").Text = "pop-secret"
                       Click(settings, "CheckBox1")
                       Field(settings, "TextBox3").Text = "smtp-taro"
                       Field(settings, "TextBox4").Text = "smtp-secret"
                       ' RadioButton1 picks CRAM-MD5, which is saved as the twelfth value.
                       Click(settings, "RadioButton1")
                       Part(Of ComboBox)(settings, "ComboBox1").SelectedItem = "SSL"
                       Part(Of ComboBox)(settings, "ComboBox2").SelectedItem = "TLS"
                       Click(settings, "CheckBox2")
                       ' Button2 saves the settings.
                       Click(settings, "Button2")
                   End Sub)

        Assert.AreEqual({"設定内容を暗号化して保存しました。"}, Boxes)
        ' ReadSettings gives 15 values in this order: name, address, SMTP port, POP port, SMTP
        ' server, POP server, POP user, POP password, SMTP authentication, SMTP user, SMTP
        ' password, method, the two security choices and delete-after-receive.
        Assert.AreEqual({"Taro", "taro@localhost", "2525", "1110", "smtp.localhost", "pop.localhost", "taro", "pop-secret",
                         "True", "smtp-taro", "smtp-secret", "CRAM-MD5", "SSL", "TLS", "True"}, ReadSettings())
        Assert.AreEqual("taro@localhost", Common("FromAddress"))
        ' The ports land in the common module as integers, not strings.
        Assert.AreEqual(2525, Common("ServerPort"))
        Assert.AreEqual(1110, Common("Port"))
        Assert.AreEqual("smtp.localhost", Common("Server"))
        Assert.AreEqual("pop.localhost", Common("ss_address"))
        Assert.AreEqual("taro", Common("ss_userid"))
        Assert.AreEqual("pop-secret", Common("ss_password"))
        Assert.AreEqual(True, Common("flg_smtpauth"))
        Assert.AreEqual("smtp-taro", Common("UserID"))
        Assert.AreEqual("smtp-secret", Common("Pass"))
        Assert.AreEqual(True, Common("flg_maildelete"))
        ' Saving leaves neither a plain config file nor the decrypted copy behind.
        Assert.IsFalse(File.Exists(DataPath("config")) OrElse File.Exists(DataPath("config.dat.txt")), "only config.dat stays")

        ' Reopening loads the saved values back, and since SMTP authentication is checked, its
        ' fields are enabled again.
        InSettings(Sub(settings)
                       Assert.AreEqual("Taro", Field(settings, "TextBox8").Text)
                       Assert.AreEqual("pop.localhost", Field(settings, "TextBox5").Text)
                       Assert.AreEqual("smtp-secret", Field(settings, "TextBox4").Text)
                       Assert.IsTrue(Field(settings, "TextBox4").Enabled)
                       Assert.IsTrue(Part(Of RadioButton)(settings, "RadioButton1").Checked)
                       Assert.AreEqual("SSL", Part(Of ComboBox)(settings, "ComboBox1").Text)
                       Assert.AreEqual("TLS", Part(Of ComboBox)(settings, "ComboBox2").Text)
                       Assert.IsTrue(Part(Of CheckBox)(settings, "CheckBox2").Checked)
                   End Sub)
    End Sub

    <Test()>
    Public Sub WithoutASettingsFileTheScreensOpenAndSaveWritesOne()
        File.Delete(DataPath("config.dat"))
        Dim main As 基本画面フォーム = StartMain()
        ' Even without config.dat, the compose screen still opens.
        Modal(Of メール送信画面フォーム)(Sub() Click(main, "button3"), Sub(compose) Assert.IsTrue(compose.Visible))
        Modal(Of 設定画面フォーム)(Sub() Click(main, "Button7"),
                               Sub(settings)
                                   Field(settings, "TextBox1").Text = "2525"
                                   Field(settings, "TextBox2").Text = "1110"
                                   Click(settings, "Button2")
                               End Sub)

        ' Three different read errors come before the save confirmation, in this order.
        Assert.AreEqual({"エラー番号004:設定情報の読み出しに失敗しました。", "エラー:設定情報の読み出しに失敗しました。",
                         "エラー番号002:設定情報の読み出しに失敗しました。", "設定内容を暗号化して保存しました。"}, Boxes)
        ' Untouched fields are saved empty, the check boxes as False and the method as AUTO.
        Assert.AreEqual({"", "", "2525", "1110", "", "", "", "", "False", "", "", "AUTO", "", "", "False"}, ReadSettings())
        Assert.IsFalse(File.Exists(DataPath("config.dat.txt")))
    End Sub

    <Test()>
    Public Sub CancelLeavesTheSettingsFile()
        Dim before() As Byte = File.ReadAllBytes(DataPath("config.dat"))
        InSettings(Sub(settings)
                       Field(settings, "TextBox6").Text = "changed.localhost"
                       ' Button3 cancels, so config.dat keeps its exact bytes and no box appears.
                       Click(settings, "Button3")
                   End Sub)
        Assert.AreEqual(before, File.ReadAllBytes(DataPath("config.dat")))
        CollectionAssert.IsEmpty(Boxes)
    End Sub

    <Test()>
    Public Sub SmtpAuthenticationEnablesItsUserAndPassword()
        InSettings(Sub(settings)
                       Dim check As CheckBox = Part(Of CheckBox)(settings, "CheckBox1")
                       ' Each click toggles the check box, which enables or disables both fields
                       ' together.
                       Click(check)
                       Assert.IsTrue(Field(settings, "TextBox3").Enabled AndAlso Field(settings, "TextBox4").Enabled)
                       Click(check)
                       Assert.IsFalse(Field(settings, "TextBox3").Enabled OrElse Field(settings, "TextBox4").Enabled)
                   End Sub)
    End Sub

    ''' <summary>
    ''' OnMouseDown and OnMouseUp are protected on Control, so they are called by reflection; the
    ''' arguments are a single left click at (5, 5) with no wheel delta.
    ''' </summary>
    Private Shared Sub Press(ByVal button As Control, ByVal down As Boolean)
        Dim name As String = If(down, "OnMouseDown", "OnMouseUp")
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    <Test()>
    Public Sub ShowPasswordButtonsShowItWhileHeld()
        InSettings(Sub(settings)
                       ' Each pair is a show button and its password field: Button4 with the POP
                       ' password, and Button1 with the SMTP password.
                       For Each pair In {({"Button4", "TextBox9"}), ({"Button1", "TextBox4"})}
                           Dim password As TextBox = Field(settings, pair(1))
                           ' pair(1) names the field in any failure message.
                           Assert.AreEqual("*"c, password.PasswordChar, pair(1))
                           Press(Part(Of Button)(settings, pair(0)), True)
                           ' While the button is held, PasswordChar is ChrW(0), so the password
                           ' shows as plain text; on release the mask returns.
                           Assert.AreEqual(ChrW(0), password.PasswordChar, pair(1))
                           Press(Part(Of Button)(settings, pair(0)), False)
                           Assert.AreEqual("*"c, password.PasswordChar, pair(1))
                       Next
                   End Sub)
    End Sub

    <Test()>
    Public Sub ColourButtonShowsTheChosenColour()
        InSettings(Sub(settings)
                       ' The colour dialog's window is found by its type name, and Button5 opens
                       ' it.
                       Modal("System.Windows.Forms.CommonDialog+DialogForm", Sub() Click(settings, "Button5"),
                             Sub(dialog)
                                 ' Setting the colour and then DialogResult OK plays a user
                                 ' picking red and accepting it.
                                 Part(Of ColorDialog)(settings, "ColorDialog1").Color = Color.Red
                                 dialog.DialogResult = DialogResult.OK
                             End Sub)
                       ' ToArgb compares only the colour value, because Color equality also
                       ' compares whether a colour is a named one.
                       Assert.AreEqual(Color.Red.ToArgb(), Part(Of Panel)(settings, "Panel1").BackColor.ToArgb())
                   End Sub)
    End Sub

End Class
