' Stand-in for the SDK's drop-down list (TCAdmin.SDK.Web.UI.DropDownList).
Namespace TCAdmin.SDK.Web.UI
    Public Class DropDownList
        Inherits System.Web.UI.WebControls.DropDownList
    End Class
End Namespace
