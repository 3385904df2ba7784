' Stand-in for the SDK's mail sending (TCAdmin.SDK.Mail.MailSender): sends a message
' through System.Net.Mail with the mail server settings (SystemSettings), or with the SMTP settings
' of Web.config while those say to use the default configuration; when env PANEL_MAIL_PICKUP names
' a folder, the message is written there as a file instead. A copy of a message sent to a user is kept
' as that user's notification (UserMessage).
Imports System.Net.Mail

Namespace TCAdmin.SDK.Mail
    Public Class MailSender
        Public Shared Sub Send(toAddress As String, subject As String, body As String)
            Using message As New MailMessage()
                message.To.Add(toAddress)
                message.Subject = subject
                message.Body = body
                Send(message)
            End Using
            Objects.UserMessage.Record(toAddress, subject, body)
        End Sub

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
