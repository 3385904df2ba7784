' Stand-in for the SDK's tab page (TCAdmin.SDK.Web.UI.TabPage): a panel.
Namespace TCAdmin.SDK.Web.UI
    Public Class TabPage
        Inherits Panel
    End Class
End Namespace
