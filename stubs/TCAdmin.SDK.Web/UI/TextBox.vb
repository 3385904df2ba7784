' Stand-in for the SDK's text box (TCAdmin.SDK.Web.UI.TextBox).
Namespace TCAdmin.SDK.Web.UI
    Public Class TextBox
        Inherits System.Web.UI.WebControls.TextBox
    End Class
End Namespace
