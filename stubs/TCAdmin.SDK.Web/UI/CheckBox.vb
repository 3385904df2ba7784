' Stand-in for the SDK's check box (TCAdmin.SDK.Web.UI.CheckBox).
Namespace TCAdmin.SDK.Web.UI
    Public Class CheckBox
        Inherits System.Web.UI.WebControls.CheckBox
    End Class
End Namespace
