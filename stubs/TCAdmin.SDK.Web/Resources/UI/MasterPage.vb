' Stand-in for the SDK's master page texts (TCAdmin.SDK.Web.Resources.UI.MasterPage), in the
' request's language (Translate Other).
Namespace TCAdmin.SDK.Web.Resources.UI
    Public Class MasterPage
        Public Shared ReadOnly Property MyAccount As String
            Get
                Return TCAdmin.SDK.Web.Translations.GetResourceString(GetType(MasterPage), "MyAccount", "My Account")
            End Get
        End Property
    End Class
End Namespace
