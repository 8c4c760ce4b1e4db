' Stand-in for the TKMP mail library (TKMP.Reader): reads a received mail through MimeKit's
' parser, decoding its headers, its text and its attached files.
Imports System.IO
Imports System.Linq
Imports MimeKit

Namespace TKMP.Reader

    ''' <summary>A received mail, parsed from a stream that holds it (or only its header).</summary>
    Public Class MailReader
        Friend ReadOnly Message As MimeMessage

        ''' <param name="leaveOpen">False closes the stream once the mail has been read.</param>
        Public Sub New(ByVal stream As Stream, ByVal leaveOpen As Boolean)
            Message = MimeMessage.Load(stream)
            If Not leaveOpen Then
                stream.Close()
            End If
        End Sub

        ''' <summary>The named header's decoded value, or Nothing where the mail has no such header.</summary>
        Public ReadOnly Property HeaderCollection(ByVal name As String) As String
            Get
                Return Message.Headers(name)
            End Get
        End Property

        ''' <summary>The mail's text, decoded from its charset.</summary>
        Public ReadOnly Property MainText As String
            Get
                Return If(Message.TextBody, "")
            End Get
        End Property

        Public ReadOnly Property FileCollection As File()
            Get
                Return Message.Attachments.OfType(Of MimePart)().Select(Function(p) New File(p)).ToArray()
            End Get
        End Property

        Public ReadOnly Property FileCount As Integer
            Get
                Return FileCollection.Length
            End Get
        End Property
    End Class

    ''' <summary>A file attached to a received mail.</summary>
    Public Class File
        Private ReadOnly part As MimePart

        Friend Sub New(ByVal part As MimePart)
            Me.part = part
        End Sub

        Public ReadOnly Property FileName As String
            Get
                Return part.FileName
            End Get
        End Property

        ''' <summary>The decoded file's size in bytes.</summary>
        Public ReadOnly Property FileSize As Long
            Get
                Using content As New MemoryStream()
                    part.Content.DecodeTo(content)
                    Return content.Length
                End Using
            End Get
        End Property

        ''' <summary>Writes the decoded file into the folder, under its own name.</summary>
        Public Sub FileSave(ByVal folder As String)
            Using target As Stream = System.IO.File.Create(Path.Combine(folder, FileName))
                part.Content.DecodeTo(target)
            End Using
        End Sub
    End Class

End Namespace

Namespace TKMP.Reader.Header

    ''' <summary>A mail's Date header.</summary>
    Public Class DateTime
        Public ReadOnly Property Value As Global.System.DateTime

        Public Sub New(ByVal reader As MailReader)
            Value = reader.Message.Date.LocalDateTime
        End Sub
    End Class

End Namespace
