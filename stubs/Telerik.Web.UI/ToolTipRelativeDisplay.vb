' Stand-in for the UI library's tool tip placement (Telerik.Web.UI.ToolTipRelativeDisplay).
Namespace Telerik.Web.UI
    Public Enum ToolTipRelativeDisplay
        Mouse
        Element
        BrowserWindow
    End Enum
End Namespace
