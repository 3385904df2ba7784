' Stand-in for the SDK's image (TCAdmin.SDK.Web.UI.Image).
Namespace TCAdmin.SDK.Web.UI
    Public Class Image
        Inherits System.Web.UI.WebControls.Image
    End Class
End Namespace
