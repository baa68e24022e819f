' Stand-in for MailBee.NET Objects (MailBee, MailBee.SmtpMail, MailBee.Mime), which can't be had
' here: an e-mail library that sends through an SMTP server. This one hands the message on to
' System.Net.Mail, which ALWAYS delivers it as an .eml file to a pickup folder on this machine
' (Smtp.PickupFolder), so nothing is ever sent to the server or the addresses the code names.
' Only the members the program uses are here.
Imports System.IO
Imports System.Net.Mail

Namespace MailBee

    ''' <summary>The library-wide settings.</summary>
    Public NotInheritable Class [Global]
        ''' <summary>The licence key; kept, not checked.</summary>
        Public Shared Property LicenseKey As String
    End Class

    ''' <summary>How to log in to an SMTP server.</summary>
    <Flags>
    Public Enum AuthenticationMethods
        None = 0
        Auto = 1
    End Enum

    ''' <summary>A sending that failed.</summary>
    Public Class MailBeeException
        Inherits Exception
        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace

Namespace MailBee.Mime

    ''' <summary>One e-mail address.</summary>
    Public Class EmailAddress
        Public Property Email As String = ""
    End Class

    ''' <summary>The addresses of one field, written as text separated by commas.</summary>
    Public Class EmailAddressCollection
        Public Property AsString As String = ""
    End Class

    ''' <summary>The files attached to a message, by path.</summary>
    Public Class AttachmentCollection
        Friend ReadOnly Paths As New List(Of String)()

        ''' <summary>Attaches the file; False when it does not exist.</summary>
        Public Function Add(filename As String) As Boolean
            If Not File.Exists(filename) Then Return False
            Paths.Add(filename)
            Return True
        End Function
    End Class

    ''' <summary>The body and attachments of a message.</summary>
    Public Class MailMessage
        Public Property BodyPlainText As String = ""
        Public ReadOnly Property Attachments As New AttachmentCollection()
    End Class

End Namespace

Namespace MailBee.SmtpMail

    ''' <summary>An SMTP server and its account. Kept only: the stand-in never connects to it.</summary>
    Public Class SmtpServer
        Public Property Name As String
        Public Property AccountName As String
        Public Property Password As String
        Public Property AuthMethods As AuthenticationMethods
        Public Property Port As Integer = 25
        ''' <summary>How long a sending may take, in milliseconds.</summary>
        Public Property Timeout As Integer = 100000
    End Class

    ''' <summary>The servers to send through.</summary>
    Public Class SmtpServerCollection
        Inherits System.Collections.ObjectModel.Collection(Of SmtpServer)

        Public Overloads Function Add(serverName As String, accountName As String, password As String, authMethods As AuthenticationMethods) As SmtpServer
            Dim server As New SmtpServer With {.Name = serverName, .AccountName = accountName, .Password = password, .AuthMethods = authMethods}
            Add(server)
            Return server
        End Function
    End Class

    ''' <summary>Builds a message and sends it.</summary>
    Public Class Smtp
        ''' <summary>
        ''' The folder every message is delivered to, as an .eml file. Unless set, the folder
        ''' MailBeePickup under the temp path.
        ''' </summary>
        Public Shared Property PickupFolder As String = Path.Combine(Path.GetTempPath(), "MailBeePickup")

        Public ReadOnly Property SmtpServers As New SmtpServerCollection()
        Public ReadOnly Property From As New Mime.EmailAddress()
        Public ReadOnly Property [To] As New Mime.EmailAddressCollection()
        Public Property Subject As String = ""
        Public ReadOnly Property Message As New Mime.MailMessage()

        ''' <summary>
        ''' Delivers the message to PickupFolder; True when it was written. A failure is thrown as
        ''' a MailBeeException.
        ''' </summary>
        Public Function Send() As Boolean
            Try
                Directory.CreateDirectory(PickupFolder)
                Using mail As New System.Net.Mail.MailMessage()
                    mail.From = New MailAddress(From.Email)
                    mail.To.Add([To].AsString)
                    mail.Subject = Subject
                    mail.Body = Message.BodyPlainText
                    For Each filename As String In Message.Attachments.Paths
                        mail.Attachments.Add(New Attachment(filename))
                    Next
                    Using client As New SmtpClient()
                        client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                        client.PickupDirectoryLocation = Path.GetFullPath(PickupFolder)
                        If SmtpServers.Count > 0 Then client.Timeout = SmtpServers(0).Timeout
                        client.Send(mail)
                    End Using
                End Using
                Return True
            Catch ex As Exception
                Throw New MailBeeException(ex.Message, ex)
            End Try
        End Function
    End Class

End Namespace
