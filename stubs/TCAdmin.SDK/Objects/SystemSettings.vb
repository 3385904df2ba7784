' Stand-in for the SDK's system settings (TCAdmin.SDK.Objects.SystemSettings, CaptchaType): the one
' settings record of the object store (Id 1). Unset values are the defaults: no captcha, no debug.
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

        Public Shared Function GetSettings() As SystemSettings
            Return If(GetById(Of SystemSettings)(1), New SystemSettings With {.Id = 1})
        End Function
    End Class
End Namespace
