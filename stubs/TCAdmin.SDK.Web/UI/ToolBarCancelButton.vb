' Stand-in for the SDK's tool bar cancel button (TCAdmin.SDK.Web.UI.ToolBarCancelButton): a tool bar
' button.
Namespace TCAdmin.SDK.Web.UI
    Public Class ToolBarCancelButton
        Inherits Telerik.Web.UI.RadToolBarButton
    End Class
End Namespace
