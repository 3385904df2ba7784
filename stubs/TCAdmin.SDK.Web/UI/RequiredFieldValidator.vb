' Stand-in for the SDK's required field validator (TCAdmin.SDK.Web.UI.RequiredFieldValidator).
Namespace TCAdmin.SDK.Web.UI
    Public Class RequiredFieldValidator
        Inherits System.Web.UI.WebControls.RequiredFieldValidator
    End Class
End Namespace
