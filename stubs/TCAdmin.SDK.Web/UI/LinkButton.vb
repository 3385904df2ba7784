' Stand-in for the SDK's link button (TCAdmin.SDK.Web.UI.LinkButton).
Namespace TCAdmin.SDK.Web.UI
    Public Class LinkButton
        Inherits System.Web.UI.WebControls.LinkButton
    End Class
End Namespace
