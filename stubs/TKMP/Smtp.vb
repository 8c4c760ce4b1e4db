' Stand-in for the TKMP mail library (TKMP.Net, sending side): the members that rennenex calls,
' doing their work through MailKit's SmtpClient.
Imports System.Linq
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports MailKit.Security
Imports MimeKit

Namespace TKMP.Net

    ''' <summary>How the connection to the SMTP server is secured.</summary>
    Public Enum AuthenticationProtocols
        None
        ''' <summary>TLS from the start of the connection.</summary>
        SSL
        ''' <summary>STARTTLS, which the server must offer.</summary>
        TLS
        ''' <summary>STARTTLS where the server offers it, plain otherwise.</summary>
        TryTLS
    End Enum

    ''' <summary>Raised for a server certificate with errors; the connection goes on only if Cancel is set False.</summary>
    Public Class CertificateValidationArgs
        Inherits EventArgs

        Public Property Cancel As Boolean = True
    End Class

    ''' <summary>SMTP authentication with a user and password, by one mechanism.</summary>
    Public MustInherit Class SmtpLogon
        Private ReadOnly credentials As NetworkCredential
        Private ReadOnly mechanism As Func(Of NetworkCredential, SaslMechanism)

        Protected Sub New(ByVal userName As String, ByVal password As String, ByVal mechanism As Func(Of NetworkCredential, SaslMechanism))
            credentials = New NetworkCredential(userName, password)
            Me.mechanism = mechanism
        End Sub

        ''' <summary>By the mechanism; where there is none, by the best that the server offers.</summary>
        Friend Sub Authenticate(ByVal client As MailKit.Net.Smtp.SmtpClient)
            If mechanism Is Nothing Then
                client.Authenticate(credentials)
            Else
                client.Authenticate(mechanism(credentials))
            End If
        End Sub
    End Class

    Public Class AuthLogin
        Inherits SmtpLogon

        Public Sub New(ByVal userName As String, ByVal password As String)
            MyBase.New(userName, password, Function(c) New SaslMechanismLogin(c))
        End Sub
    End Class

    Public Class AuthCramMd5
        Inherits SmtpLogon

        Public Sub New(ByVal userName As String, ByVal password As String)
            MyBase.New(userName, password, Function(c) New SaslMechanismCramMd5(c))
        End Sub
    End Class

    Public Class AuthPlain
        Inherits SmtpLogon

        Public Sub New(ByVal userName As String, ByVal password As String)
            MyBase.New(userName, password, Function(c) New SaslMechanismPlain(c))
        End Sub
    End Class

    Public Class AuthAuto
        Inherits SmtpLogon

        Public Sub New(ByVal userName As String, ByVal password As String)
            MyBase.New(userName, password, Nothing)
        End Sub
    End Class

    ''' <summary>An SMTP session: connects (and authenticates), sends mails, ends with QUIT.</summary>
    Public Class SmtpClient
        Private ReadOnly host As String
        Private ReadOnly port As Integer
        Private ReadOnly logon As SmtpLogon
        Private ReadOnly client As New MailKit.Net.Smtp.SmtpClient()

        Public Property AuthenticationProtocol As AuthenticationProtocols = AuthenticationProtocols.None

        Public Event CertificateValidation(ByVal sender As Object, ByVal e As CertificateValidationArgs)

        Public Sub New(ByVal host As String, ByVal port As Integer)
            Me.New(host, port, Nothing)
        End Sub

        Public Sub New(ByVal host As String, ByVal port As Integer, ByVal logon As SmtpLogon)
            Me.host = host
            Me.port = port
            Me.logon = logon
            client.ServerCertificateValidationCallback = AddressOf ValidateCertificate
        End Sub

        Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal errors As SslPolicyErrors) As Boolean
            If errors = SslPolicyErrors.None Then
                Return True
            End If
            Dim args As New CertificateValidationArgs()
            RaiseEvent CertificateValidation(Me, args)
            Return Not args.Cancel
        End Function

        ''' <summary>Connects, secured as AuthenticationProtocol says, and authenticates. False when either fails.</summary>
        Public Function Connect() As Boolean
            Dim options As SecureSocketOptions
            Select Case AuthenticationProtocol
                Case AuthenticationProtocols.SSL
                    options = SecureSocketOptions.SslOnConnect
                Case AuthenticationProtocols.TLS
                    options = SecureSocketOptions.StartTls
                Case AuthenticationProtocols.TryTLS
                    options = SecureSocketOptions.StartTlsWhenAvailable
                Case Else
                    options = SecureSocketOptions.None
            End Select
            Try
                client.Connect(host, port, options)
                If logon IsNot Nothing Then
                    logon.Authenticate(client)
                End If
                Return True
            Catch ex As Exception
                If client.IsConnected Then
                    client.Disconnect(False)
                End If
                Return False
            End Try
        End Function

        ''' <summary>Sends the writer's mail: the envelope from its FromAddress and ToAddressList.</summary>
        Public Sub SendMail(ByVal writer As TKMP.Writer.MailWriter)
            Dim message As MimeMessage = writer.ToMessage()
            Dim recipients = writer.ToAddressList.SelectMany(Function(a) InternetAddressList.Parse(a).Mailboxes)
            client.Send(message, MailboxAddress.Parse(writer.FromAddress), recipients)
        End Sub

        Public Sub Close()
            If client.IsConnected Then
                client.Disconnect(True)
            End If
            client.Dispose()
        End Sub
    End Class

End Namespace
