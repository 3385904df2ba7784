' Stand-in for the SDK's link button that opens a dialog (TCAdmin.SDK.Web.UI.DialogLinkButton): a
' link button.
Namespace TCAdmin.SDK.Web.UI
    Public Class DialogLinkButton
        Inherits LinkButton
    End Class
End Namespace
