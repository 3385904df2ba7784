' Stand-in for the SDK's list box (TCAdmin.SDK.Web.UI.ListBox).
Namespace TCAdmin.SDK.Web.UI
    Public Class ListBox
        Inherits System.Web.UI.WebControls.ListBox
    End Class
End Namespace
