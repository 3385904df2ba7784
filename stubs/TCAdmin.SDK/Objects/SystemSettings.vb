' Stand-in for the SDK's system settings (TCAdmin.SDK.Objects.SystemSettings, CaptchaType): the one
' settings record of the object store (Id 1). Unset values are the defaults: no captcha, no debug,
' mail sent with the default configuration. The settings that only their own page reads are kept
' by name (Item); those that other code reads have properties of their own.
Imports TCAdmin.SDK.Resources.Mail

Namespace TCAdmin.SDK.Objects
    Public Enum CaptchaType
        Disabled
        BuiltIn
        ReCaptcha
    End Enum

    Public Class SystemSettings
        Inherits ObjectBase

        Public Property CaptchaType As CaptchaType
            Get
                Return CType([Enum].Parse(GetType(CaptchaType), If(GetValue("CaptchaType"), "Disabled")), CaptchaType)
            End Get
            Set(value As CaptchaType)
                SetValue("CaptchaType", value.ToString())
            End Set
        End Property

        Public Property ReCaptchaSiteKey As String
            Get
                Return GetValue("ReCaptchaSiteKey")
            End Get
            Set(value As String)
                SetValue("ReCaptchaSiteKey", value)
            End Set
        End Property

        Public Property ReCaptchaSecretKey As String
            Get
                Return GetValue("ReCaptchaSecretKey")
            End Get
            Set(value As String)
                SetValue("ReCaptchaSecretKey", value)
            End Set
        End Property

        Public Property DebugEnabled As Boolean
            Get
                Return GetValue("DebugEnabled") = "True"
            End Get
            Set(value As Boolean)
                SetValue("DebugEnabled", value)
            End Set
        End Property

        ''' <summary>A setting kept by name; Nothing while unset.</summary>
        Default Public Property Item(name As String) As String
            Get
                Return GetValue(name)
            End Get
            Set(value As String)
                SetValue(name, value)
            End Set
        End Property

        ''' <summary>True: mail is sent with the default configuration (Web.config's), not with the settings below.</summary>
        Public Property UseDefaultMailSettings As Boolean
            Get
                Return GetValue("UseDefaultMailSettings") <> "False"
            End Get
            Set(value As Boolean)
                SetValue("UseDefaultMailSettings", value)
            End Set
        End Property

        Public Property MailServer As String
            Get
                Return GetValue("MailServer")
            End Get
            Set(value As String)
                SetValue("MailServer", value)
            End Set
        End Property

        ''' <summary>The mail server's port; 25 while unset.</summary>
        Public Property MailServerPort As Integer
            Get
                Return CInt(If(GetValue("MailServerPort"), "25"))
            End Get
            Set(value As Integer)
                SetValue("MailServerPort", value)
            End Set
        End Property

        Public Property MailTlsMode As SecureSmtpMode
            Get
                Return CType([Enum].Parse(GetType(SecureSmtpMode), If(GetValue("MailTlsMode"), "Disabled")), SecureSmtpMode)
            End Get
            Set(value As SecureSmtpMode)
                SetValue("MailTlsMode", value.ToString())
            End Set
        End Property

        Public Property MailUser As String
            Get
                Return GetValue("MailUser")
            End Get
            Set(value As String)
                SetValue("MailUser", value)
            End Set
        End Property

        Public Property MailPassword As String
            Get
                Return GetValue("MailPassword")
            End Get
            Set(value As String)
                SetValue("MailPassword", value)
            End Set
        End Property

        Public Property MailFromEmail As String
            Get
                Return GetValue("MailFromEmail")
            End Get
            Set(value As String)
                SetValue("MailFromEmail", value)
            End Set
        End Property

        Public Property MailFromName As String
            Get
                Return GetValue("MailFromName")
            End Get
            Set(value As String)
                SetValue("MailFromName", value)
            End Set
        End Property

        Public Shared Function GetSettings() As SystemSettings
            Return If(GetById(Of SystemSettings)(1), New SystemSettings With {.Id = 1})
        End Function
    End Class
End Namespace
