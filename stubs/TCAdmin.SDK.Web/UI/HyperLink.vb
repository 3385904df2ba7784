' Stand-in for the SDK's hyperlink (TCAdmin.SDK.Web.UI.HyperLink).
Namespace TCAdmin.SDK.Web.UI
    Public Class HyperLink
        Inherits System.Web.UI.WebControls.HyperLink
    End Class
End Namespace
