' Stand-in for the SDK's home page widget base class (TCAdmin.SDK.Web.Widgets.WidgetBase): a user
' control shown in a dock of the widget container, which hands it that dock.
Namespace TCAdmin.SDK.Web.Widgets
    Public Class WidgetBase
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Public Property Dock As Telerik.Web.UI.RadDock
    End Class
End Namespace
