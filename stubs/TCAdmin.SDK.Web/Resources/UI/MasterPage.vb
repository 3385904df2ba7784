' Stand-in for the SDK's master page texts (TCAdmin.SDK.Web.Resources.UI.MasterPage).
Namespace TCAdmin.SDK.Web.Resources.UI
    Public Class MasterPage
        Public Shared ReadOnly Property MyAccount As String = "My Account"
    End Class
End Namespace
