' Stand-in for the SDK's radio button (TCAdmin.SDK.Web.UI.RadioButton).
Namespace TCAdmin.SDK.Web.UI
    Public Class RadioButton
        Inherits System.Web.UI.WebControls.RadioButton
    End Class
End Namespace
