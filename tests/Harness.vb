Imports System.Reflection
Imports System.Threading
Imports MailKit.Net.Pop3
Imports MimeKit

''' <summary>
''' What the tests share: a fresh copy of the shipped data files beside the program, the program's
''' own settings file, its forms' parts, clicks, a message loop, an answer for each message box,
''' and the local test mailbox.
''' </summary>
Public Module Harness

    Public ReadOnly Folder As String = Application.StartupPath
    Public Const SettingsKey As String = "!20100824#"

    ''' <summary>The text of each message box shown, in order.</summary>
    Public ReadOnly Boxes As New List(Of String)
    ''' <summary>The answer to a Yes/No message box; other boxes are answered OK.</summary>
    Public YesNo As DialogResult = DialogResult.No

    Private WithEvents watcher As New System.Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly inside As New Dictionary(Of String, Action(Of Form))
    Private ReadOnly seen As New HashSet(Of Form)
    Private ReadOnly shown As New List(Of Form)
    Private failure As Exception

    Public Function DataPath(ByVal name As String) As String
        Return Path.Combine(Folder, name.Replace("\", "/"))
    End Function

    ''' <summary>Lays the shipped data files and the mail folders beside the program afresh.</summary>
    Public Sub FreshData()
        For Each name As String In Directory.GetFiles(DataPath("shipped"))
            File.Copy(name, DataPath(Path.GetFileName(name)), True)
        Next
        For Each box As String In {"inbox", "outbox"}
            If Directory.Exists(DataPath(box)) Then
                Directory.Delete(DataPath(box), True)
            End If
        Next
        For Each box As String In {"inbox/maildata", "inbox/attach", "outbox/maildata"}
            Directory.CreateDirectory(DataPath(box))
        Next
    End Sub

    ''' <summary>Writes config.dat with these lines, encrypted by the program's own EncryptFile.</summary>
    Public Sub WriteSettings(ByVal lines() As String)
        File.WriteAllLines(DataPath("config"), lines)
        設定画面フォーム.EncryptFile(DataPath("config"), SettingsKey)
        File.Delete(DataPath("config"))
    End Sub

    ''' <summary>The lines of config.dat, decrypted by the program's own DecryptFile.</summary>
    Public Function ReadSettings() As String()
        設定画面フォーム.DecryptFile(DataPath("config.dat"), SettingsKey)
        Dim lines() As String = File.ReadAllLines(DataPath("config.dat.txt"), System.Text.Encoding.GetEncoding("sjis"))
        File.Delete(DataPath("config.dat.txt"))
        Return lines
    End Function

    ''' <summary>Settings that point the program at the local mail servers (scripts/mailservers).</summary>
    Public Function ServerSettings(Optional ByVal smtpAuth As Boolean = False, Optional ByVal method As String = "AUTO",
                                   Optional ByVal smtpSecurity As String = "None", Optional ByVal smtpPort As String = "2525",
                                   Optional ByVal password As String = "testpass", Optional ByVal deleteAfter As Boolean = False) As String()
        Return {"", "sender@localhost", smtpPort, "1110", "localhost", "localhost", "testuser", password,
                smtpAuth.ToString(), "testuser", password, method, "None", smtpSecurity, deleteAfter.ToString()}
    End Function

    ''' <summary>A form's part by the name it has in the code, public or not.</summary>
    Public Function Part(Of T)(ByVal owner As Object, ByVal name As String) As T
        Const all As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim type As Type = owner.GetType()
        Do While type IsNot Nothing
            Dim prop As PropertyInfo = type.GetProperty(name, all Or BindingFlags.DeclaredOnly)
            If prop IsNot Nothing Then
                Return CType(prop.GetValue(owner), T)
            End If
            Dim field As FieldInfo = type.GetField(name, all Or BindingFlags.DeclaredOnly)
            If field IsNot Nothing Then
                Return CType(field.GetValue(owner), T)
            End If
            type = type.BaseType
        Loop
        Throw New ArgumentException(owner.GetType().Name & " has no " & name)
    End Function

    ''' <summary>A control that the designer keeps in no field, found by its Name.</summary>
    Public Function Named(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Clicks as the mouse does: a button through PerformClick, anything else (ButtonEx, a label) through its Click.</summary>
    Public Sub Click(ByVal control As Control)
        If TypeOf control Is Button AndAlso control.CanSelect Then
            CType(control, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        End If
        Pump(50)
    End Sub

    Public Sub Click(ByVal owner As Form, ByVal name As String)
        Click(Part(Of Control)(owner, name))
    End Sub

    ''' <summary>Runs the message loop for a while, so that posted keys and paints arrive.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Runs open, which shows a T modally, and runs act on that form while it is shown; then closes it.</summary>
    Public Sub Modal(Of T As Form)(ByVal open As Action, ByVal act As Action(Of T))
        Modal(GetType(T).FullName, open, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>The same for a form known by its type's full name, such as a common dialog's.</summary>
    Public Sub Modal(ByVal typeName As String, ByVal open As Action, ByVal act As Action(Of Form))
        Dim ran As Boolean = False
        inside(typeName) = Sub(f)
                               ran = True
                               act(f)
                           End Sub
        failure = Nothing
        Try
            open()
        Finally
            inside.Remove(typeName)
        End Try
        If failure IsNot Nothing Then
            Throw New Exception("inside " & typeName & ": " & failure.Message, failure)
        End If
        Assert.IsTrue(ran, typeName & " was not shown")
    End Sub

    Public Sub StartWatching()
        Boxes.Clear()
        YesNo = DialogResult.No
        seen.Clear()
        watcher.Start()
    End Sub

    ''' <summary>
    ''' Disposes every form that the test showed, the last shown first: Mono's finalizer of an
    ''' undisposed dialog whose owner is gone crashes the process.
    ''' </summary>
    Public Sub StopWatching()
        watcher.Stop()
        shown.AddRange(Application.OpenForms.Cast(Of Form)().Except(shown).ToArray())
        For Each f As Form In Enumerable.Reverse(shown).ToArray()
            f.Dispose()
        Next
        shown.Clear()
        Pump(50)
    End Sub

    Private Sub Watch(ByVal sender As Object, ByVal e As EventArgs) Handles watcher.Tick
        ' A screen whose load still shows a message box is left until the box is gone.
        Dim boxOpen As Boolean = Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm")
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not shown.Contains(f) Then
                shown.Add(f)
            End If
            If f.GetType().Name = "MessageBoxForm" Then
                If f.DialogResult = DialogResult.None AndAlso seen.Add(f) Then
                    Boxes.Add(Part(Of String)(f, "msgbox_text"))
                    Dim buttons As MessageBoxButtons = Part(Of MessageBoxButtons)(f, "msgbox_buttons")
                    f.DialogResult = If(buttons = MessageBoxButtons.YesNo, YesNo, DialogResult.OK)
                End If
            ElseIf Not boxOpen AndAlso inside.ContainsKey(f.GetType().FullName) AndAlso f.Visible AndAlso seen.Add(f) Then
                ' A timer does not tick again while its own tick runs: another one watches meanwhile.
                Using nested As New System.Windows.Forms.Timer With {.Interval = 50}
                    AddHandler nested.Tick, AddressOf Watch
                    nested.Start()
                    Try
                        inside(f.GetType().FullName)(f)
                    Catch ex As Exception
                        If failure Is Nothing Then
                            failure = ex
                        End If
                    End Try
                End Using
                If Not f.IsDisposed AndAlso f.DialogResult = DialogResult.None Then
                    f.Close()
                End If
            End If
        Next
    End Sub

    ''' <summary>The main screen, created and shown as the start does.</summary>
    Public Function StartMain() As 基本画面フォーム
        Dim main As New 基本画面フォーム()
        main.Show()
        Pump(100)
        Return main
    End Function

    Public Function ReadData(ByVal name As String) As String
        Return File.ReadAllText(DataPath(name))
    End Function

    Public Sub WriteData(ByVal name As String, ByVal text As String)
        File.WriteAllText(DataPath(name), text)
    End Sub

    ' The local test mailbox, testuser@localhost.

    Private Function OpenMailbox() As Pop3Client
        Dim client As New Pop3Client()
        client.Connect("localhost", 1110, MailKit.Security.SecureSocketOptions.None)
        client.Authenticate("testuser", "testpass")
        Return client
    End Function

    ''' <summary>The mails in the mailbox; with empty True, they are deleted from it.</summary>
    Public Function Mailbox(Optional ByVal empty As Boolean = False) As List(Of MimeMessage)
        Dim mails As New List(Of MimeMessage)
        Using client As Pop3Client = OpenMailbox()
            For i As Integer = 0 To client.Count - 1
                mails.Add(client.GetMessage(i))
                If empty Then
                    client.DeleteMessage(i)
                End If
            Next
            client.Disconnect(True)
        End Using
        Return mails
    End Function

    ''' <summary>Puts the mails into the mailbox by SMTP, and waits until they are there.</summary>
    Public Sub Deliver(ByVal ParamArray mails() As MimeMessage)
        Dim before As Integer = Mailbox().Count
        Using client As New MailKit.Net.Smtp.SmtpClient()
            client.Connect("localhost", 2525, MailKit.Security.SecureSocketOptions.None)
            For Each mail As MimeMessage In mails
                client.Send(mail)
            Next
            client.Disconnect(True)
        End Using
        WaitForMailbox(before + mails.Length)
    End Sub

    ''' <summary>Waits up to ten seconds for the mailbox to hold this many mails.</summary>
    Public Function WaitForMailbox(ByVal count As Integer) As List(Of MimeMessage)
        Dim until As Date = Date.Now.AddSeconds(10)
        Dim mails As List(Of MimeMessage) = Mailbox()
        Do While mails.Count < count AndAlso Date.Now < until
            Thread.Sleep(100)
            mails = Mailbox()
        Loop
        Return mails
    End Function

End Module

''' <summary>Each test starts from the shipped data files, and leaves no form open.</summary>
Public MustInherit Class UiTest

    <SetUp()>
    Public Sub FreshStart()
        FreshData()
        StartWatching()
    End Sub

    <TearDown()>
    Public Sub CloseForms()
        StopWatching()
    End Sub

End Class
