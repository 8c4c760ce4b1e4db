' Stand-in for the TKMP mail library (TKMP.Net, receiving side): the members that rennenex
' calls, doing their work through MailKit's Pop3Client.
Imports System.IO
Imports MailKit
Imports MailKit.Net.Pop3
Imports MailKit.Security

Namespace TKMP.Net

    Public Delegate Sub MessageReceiveHandler(ByVal sender As Object, ByVal e As MessageArgs)
    Public Delegate Sub MessageSendHandler(ByVal sender As Object, ByVal e As MessageArgs)

    ''' <summary>One piece of the protocol talk: what the server sent, or what the client sent.</summary>
    Public Class MessageArgs
        Inherits EventArgs

        Public ReadOnly Property Message As String

        Public Sub New(ByVal message As String)
            Me.Message = message
        End Sub
    End Class

    ''' <summary>How much of a mail has been read so far.</summary>
    Public Class DataReceiveArgs
        Inherits EventArgs

        Public ReadOnly Property ReadLength As Long

        Public Sub New(ByVal readLength As Long)
            Me.ReadLength = readLength
        End Sub
    End Class

    ''' <summary>USER / PASS logon for a POP3 server.</summary>
    Public Class BasicPopLogon
        Friend ReadOnly UserName As String
        Friend ReadOnly Password As String

        Public Sub New(ByVal userName As String, ByVal password As String)
            Me.UserName = userName
            Me.Password = password
        End Sub
    End Class

    ''' <summary>A POP3 session: connects, logs on, lists the mails on the server and ends with QUIT.</summary>
    Public Class PopClient
        Private ReadOnly logon As BasicPopLogon
        Private ReadOnly host As String
        Private ReadOnly port As Integer
        Private ReadOnly client As Pop3Client

        Public Event MessageReceive As MessageReceiveHandler
        Public Event MessageSend As MessageSendHandler

        ''' <summary>Kept for the caller; the session stays open until Close either way.</summary>
        Public Property KeepAlive As Boolean

        Public Sub New(ByVal logon As BasicPopLogon, ByVal host As String, ByVal port As Integer)
            Me.logon = logon
            Me.host = host
            Me.port = port
            client = New Pop3Client(New ProtocolLog(Me))
        End Sub

        ''' <summary>Connects and logs on. False when either fails; True again while the session is open.</summary>
        Public Function Connect() As Boolean
            If client.IsConnected AndAlso client.IsAuthenticated Then
                Return True
            End If
            Try
                client.Connect(host, port, SecureSocketOptions.None)
                ' USER / PASS only, as the logon's name says.
                client.AuthenticationMechanisms.Clear()
                client.Authenticate(logon.UserName, logon.Password)
                Return True
            Catch ex As Exception
                If client.IsConnected Then
                    client.Disconnect(False)
                End If
                Return False
            End Try
        End Function

        Public ReadOnly Property IsEncrypted As Boolean
            Get
                Return client.IsSecure
            End Get
        End Property

        ''' <summary>One MailData for each mail on the server, in the server's order.</summary>
        Public ReadOnly Property MailDatas As MailData()
            Get
                Dim datas(client.Count - 1) As MailData
                For i As Integer = 0 To datas.Length - 1
                    datas(i) = New MailData(client, i)
                Next
                Return datas
            End Get
        End Property

        ''' <summary>Ends the session with QUIT, so that the mails marked for deletion go.</summary>
        Public Sub Close()
            If client.IsConnected Then
                client.Disconnect(True)
            End If
            client.Dispose()
        End Sub

        Friend Sub OnServer(ByVal text As String)
            RaiseEvent MessageReceive(Me, New MessageArgs(text))
        End Sub

        Friend Sub OnClient(ByVal text As String)
            RaiseEvent MessageSend(Me, New MessageArgs(text))
        End Sub

        ''' <summary>Hands MailKit's protocol log on as the client's events.</summary>
        Private Class ProtocolLog
            Implements IProtocolLogger

            Private ReadOnly owner As PopClient

            Public Sub New(ByVal owner As PopClient)
                Me.owner = owner
            End Sub

            Public Property AuthenticationSecretDetector As IAuthenticationSecretDetector Implements IProtocolLogger.AuthenticationSecretDetector

            Public Sub LogConnect(ByVal uri As Uri) Implements IProtocolLogger.LogConnect
            End Sub

            Public Sub LogClient(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) Implements IProtocolLogger.LogClient
                owner.OnClient(Text.Encoding.UTF8.GetString(buffer, offset, count))
            End Sub

            Public Sub LogServer(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) Implements IProtocolLogger.LogServer
                owner.OnServer(Text.Encoding.UTF8.GetString(buffer, offset, count))
            End Sub

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

    ''' <summary>One mail on the POP3 server, fetched on demand.</summary>
    Public Class MailData
        Private ReadOnly client As Pop3Client
        Private ReadOnly index As Integer
        Private header() As Byte
        Private data() As Byte

        Friend Sub New(ByVal client As Pop3Client, ByVal index As Integer)
            Me.client = client
            Me.index = index
        End Sub

        ''' <summary>Fetches the header (TOP n 0). False when the server does not give it.</summary>
        Public Function ReadHeader() As Boolean
            Try
                header = Fetch(True)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Fetches the whole mail (RETR n).</summary>
        Public Sub ReadBody()
            data = Fetch(False)
        End Sub

        Private Function Fetch(ByVal headersOnly As Boolean) As Byte()
            Using source As Stream = client.GetStream(index, headersOnly), copy As New MemoryStream()
                source.CopyTo(copy)
                Return copy.ToArray()
            End Using
        End Function

        ''' <summary>The header read by ReadHeader, from its start.</summary>
        Public ReadOnly Property HeaderStream As Stream
            Get
                Return New MemoryStream(header, False)
            End Get
        End Property

        ''' <summary>The mail read by ReadBody, from its start each time.</summary>
        Public ReadOnly Property DataStream As Stream
            Get
                Return New MemoryStream(data, False)
            End Get
        End Property

        ''' <summary>The mail's size on the server, in bytes.</summary>
        Public ReadOnly Property Length As Long
            Get
                Return client.GetMessageSize(index)
            End Get
        End Property

        ''' <summary>Marks the mail for deletion; the server deletes it when the session ends.</summary>
        Public Sub Delete()
            client.DeleteMessage(index)
        End Sub
    End Class

End Namespace
