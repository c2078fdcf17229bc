' Stand-in for the SendGrid mail client (package SendGrid): the members CARE calls. No mail service can be reached
' here, so SendEmailAsync delivers each message as a file into the mail folder: the appSetting "MailFolder",
' default ".run/mail" (relative to the working folder). The API key is kept but checks nothing.
Imports System.Configuration
Imports System.Net
Imports SendGrid.Helpers.Mail

Namespace SendGrid

    Public Class SendGridClient
        Private ReadOnly ApiKey As String

        Public Sub New(apiKey As String)
            Me.ApiKey = apiKey
        End Sub

        ''' <summary>Writes the message to a new .eml file in the mail folder; answers 202 Accepted as the service does.</summary>
        Public Function SendEmailAsync(msg As SendGridMessage) As Task(Of Response)
            Dim folder As String = If(ConfigurationManager.AppSettings("MailFolder"), Path.Combine(".run", "mail"))
            Directory.CreateDirectory(folder)
            Dim file As String = Path.Combine(folder, DateTime.Now.ToString("yyyyMMddHHmmssfff") & "-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".eml")
            Dim text As New System.Text.StringBuilder
            text.AppendLine("From: " & msg.From.Email)
            text.AppendLine("To: " & msg.To.Email)
            text.AppendLine("Subject: " & msg.Subject)
            text.AppendLine()
            text.AppendLine(msg.PlainTextContent)
            text.AppendLine()
            text.AppendLine(msg.HtmlContent)
            IO.File.WriteAllText(file, text.ToString())
            Return Task.FromResult(New Response(HttpStatusCode.Accepted))
        End Function
    End Class

    Public Class Response
        Public ReadOnly Property StatusCode As HttpStatusCode

        Public Sub New(statusCode As HttpStatusCode)
            Me.StatusCode = statusCode
        End Sub
    End Class

End Namespace

Namespace SendGrid.Helpers.Mail

    Public Class EmailAddress
        Public Property Email As String
        Public Property Name As String

        Public Sub New(email As String, Optional name As String = Nothing)
            Me.Email = email
            Me.Name = name
        End Sub
    End Class

    Public Class SendGridMessage
        Public Property From As EmailAddress
        Public Property Subject As String
        Public Property PlainTextContent As String
        Public Property HtmlContent As String
        Public Property [To] As EmailAddress
    End Class

    Public Class MailHelper
        Public Shared Function CreateSingleEmail(from As EmailAddress, [to] As EmailAddress, subject As String, plainTextContent As String, htmlContent As String) As SendGridMessage
            Return New SendGridMessage With {.From = from, .[To] = [to], .Subject = subject, .PlainTextContent = plainTextContent, .HtmlContent = htmlContent}
        End Function
    End Class

End Namespace
