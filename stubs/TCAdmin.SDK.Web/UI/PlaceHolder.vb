' Stand-in for the SDK's place holder (TCAdmin.SDK.Web.UI.PlaceHolder).
Namespace TCAdmin.SDK.Web.UI
    Public Class PlaceHolder
        Inherits System.Web.UI.WebControls.PlaceHolder
    End Class
End Namespace
