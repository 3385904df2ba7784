' Stand-in for the SDK's hidden field (TCAdmin.SDK.Web.UI.HiddenField).
Namespace TCAdmin.SDK.Web.UI
    Public Class HiddenField
        Inherits System.Web.UI.WebControls.HiddenField
    End Class
End Namespace
