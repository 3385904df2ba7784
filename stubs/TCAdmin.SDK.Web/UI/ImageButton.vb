' Stand-in for the SDK's image button (TCAdmin.SDK.Web.UI.ImageButton).
Namespace TCAdmin.SDK.Web.UI
    Public Class ImageButton
        Inherits System.Web.UI.WebControls.ImageButton
    End Class
End Namespace
