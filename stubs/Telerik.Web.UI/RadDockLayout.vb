' Stand-in for the UI library's dock layout (Telerik.Web.UI.RadDockLayout): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadDockLayout
        Inherits SkinnedControl
    End Class
End Namespace
