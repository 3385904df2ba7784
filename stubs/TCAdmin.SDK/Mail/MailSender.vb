' Stand-in for the SDK's mail sending (TCAdmin.SDK.Mail.MailSender): sends a message
' through System.Net.Mail with the mail server settings (SystemSettings), or with the SMTP settings
' of Web.config while those say to use the default configuration; when env PANEL_MAIL_PICKUP names
' a folder, the message is written there as a file instead. A copy of a message sent to a user is kept
' as that user's notification (UserMessage). The panel's mails end with the company's e-mail signature (Sign).
Imports System.Net.Mail

Namespace TCAdmin.SDK.Mail
    Public Class MailSender
        Public Shared Sub Send(toAddress As String, subject As String, body As String)
            Using message As New MailMessage()
                message.To.Add(toAddress)
                message.Subject = subject
                message.Body = Sign(body, False)
                Send(message)
            End Using
            Objects.UserMessage.Record(toAddress, subject, body)
        End Sub

        ''' <summary>The body (HTML or plain text) followed by the company info's e-mail signature of that kind, when one is set.</summary>
        Public Shared Function Sign(body As String, html As Boolean) As String
            Dim signature As String = Objects.SystemSettings.GetSettings()(If(html, "EmailSignatureHtml", "EmailSignatureText"))
            If String.IsNullOrWhiteSpace(signature) Then Return body
            Return body & If(html, "<br />", vbCrLf & vbCrLf) & signature
        End Function

        ''' <summary>Sends a message the caller made (from the default sender when it names none); keeps no notification.</summary>
        Public Shared Sub Send(message As MailMessage)
            Dim settings As Objects.SystemSettings = Objects.SystemSettings.GetSettings()
            Dim from As String = If(settings.UseDefaultMailSettings OrElse String.IsNullOrEmpty(settings.MailFromEmail), "noreply@localhost", settings.MailFromEmail)
            If message.From Is Nothing Then message.From = New MailAddress(from, settings.MailFromName)
            Using client As New SmtpClient()
                If Not settings.UseDefaultMailSettings Then
                    client.Host = settings.MailServer
                    client.Port = settings.MailServerPort
                    client.EnableSsl = settings.MailTlsMode = Resources.Mail.SecureSmtpMode.Explicit
                    If Not String.IsNullOrEmpty(settings.MailUser) Then client.Credentials = New Net.NetworkCredential(settings.MailUser, settings.MailPassword)
                End If
                Dim pickup As String = Environment.GetEnvironmentVariable("PANEL_MAIL_PICKUP")
                If Not String.IsNullOrEmpty(pickup) Then
                    client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                    client.PickupDirectoryLocation = IO.Directory.CreateDirectory(pickup).FullName
                End If
                client.Send(message)
            End Using
        End Sub
    End Class
End Namespace
