' Stand-in for the SDK's SMTP security modes (TCAdmin.SDK.Resources.Mail.SecureSmtpMode), the
' choices of the mail server settings: none, or explicit TLS (the client asks for it with STARTTLS).
Namespace TCAdmin.SDK.Resources.Mail
    Public Enum SecureSmtpMode
        Disabled
        Explicit
    End Enum
End Namespace
