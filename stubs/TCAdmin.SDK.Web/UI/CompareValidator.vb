' Stand-in for the SDK's compare validator (TCAdmin.SDK.Web.UI.CompareValidator).
Namespace TCAdmin.SDK.Web.UI
    Public Class CompareValidator
        Inherits System.Web.UI.WebControls.CompareValidator
    End Class
End Namespace
