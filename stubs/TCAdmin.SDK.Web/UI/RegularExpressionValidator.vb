' Stand-in for the SDK's regular expression validator (TCAdmin.SDK.Web.UI.RegularExpressionValidator).
Namespace TCAdmin.SDK.Web.UI
    Public Class RegularExpressionValidator
        Inherits System.Web.UI.WebControls.RegularExpressionValidator
    End Class
End Namespace
