' Stand-in for the TKMP mail library (TKMP.Writer): builds the mail that TKMP.Net.SmtpClient
' sends, as a MimeKit message.
Imports System.IO
Imports MimeKit

Namespace TKMP.Writer

    ''' <summary>A part of a mail's body.</summary>
    Public Interface IPart
        ReadOnly Property Entity As MimeEntity
    End Interface

    ''' <summary>A plain text part, in UTF-8.</summary>
    Public Class TextPart
        Implements IPart

        Private ReadOnly part As MimeKit.TextPart

        Public Sub New(ByVal text As String)
            part = New MimeKit.TextPart("plain")
            part.SetText("utf-8", text)
        End Sub

        Public ReadOnly Property Entity As MimeEntity Implements IPart.Entity
            Get
                Return part
            End Get
        End Property
    End Class

    ''' <summary>A file attached under its own name, in Base64.</summary>
    Public Class FilePart
        Implements IPart

        Private ReadOnly part As MimePart

        Public Sub New(ByVal path As String)
            part = New MimePart(MimeTypes.GetMimeType(path))
            part.Content = New MimeContent(New MemoryStream(System.IO.File.ReadAllBytes(path)))
            part.ContentDisposition = New ContentDisposition(ContentDisposition.Attachment)
            part.ContentTransferEncoding = ContentEncoding.Base64
            part.FileName = System.IO.Path.GetFileName(path)
        End Sub

        Public ReadOnly Property Entity As MimeEntity Implements IPart.Entity
            Get
                Return part
            End Get
        End Property
    End Class

    ''' <summary>Parts one after the other (multipart/mixed).</summary>
    Public Class MultiPart
        Implements IPart

        Private ReadOnly part As New MimeKit.Multipart("mixed")

        Public Sub New(ByVal parts() As IPart)
            For Each p As IPart In parts
                part.Add(p.Entity)
            Next
        End Sub

        Public ReadOnly Property Entity As MimeEntity Implements IPart.Entity
            Get
                Return part
            End Get
        End Property
    End Class

    ''' <summary>A mail to send: its headers, its body and its envelope.</summary>
    Public Class MailWriter
        Public Property FromAddress As String
        Public ReadOnly Property ToAddressList As New List(Of String)
        Public Property MainPart As IPart

        ''' <summary>The mail's headers; a value with other than ASCII text is encoded in UTF-8.</summary>
        Public ReadOnly Property Headers As New HeaderList()

        ''' <summary>The mail: its Date and Message-Id, then these headers and the body.</summary>
        Friend Function ToMessage() As MimeMessage
            Dim message As New MimeMessage()
            For Each header As Header In Headers
                message.Headers.Replace(header)
            Next
            message.Body = MainPart.Entity
            Return message
        End Function
    End Class

End Namespace
