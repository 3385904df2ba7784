' Stand-in for the SDK's mail sending (TCAdmin.SDK.Mail.MailSender): sends a plain text message
' through System.Net.Mail with the SMTP settings of Web.config; when env PANEL_MAIL_PICKUP names a
' folder, the message is written there as a file instead.
Imports System.Net.Mail

Namespace TCAdmin.SDK.Mail
    Public Class MailSender
        Public Shared Sub Send(toAddress As String, subject As String, body As String)
            Using message As New MailMessage()
                If message.From Is Nothing Then message.From = New MailAddress("noreply@localhost")
                message.To.Add(toAddress)
                message.Subject = subject
                message.Body = body
                Using client As New SmtpClient()
                    Dim pickup As String = Environment.GetEnvironmentVariable("PANEL_MAIL_PICKUP")
                    If Not String.IsNullOrEmpty(pickup) Then
                        client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                        client.PickupDirectoryLocation = IO.Directory.CreateDirectory(pickup).FullName
                    End If
                    client.Send(message)
                End Using
            End Using
        End Sub
    End Class
End Namespace
