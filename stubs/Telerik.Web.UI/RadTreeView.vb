' Stand-in for the UI library's tree view (Telerik.Web.UI.RadTreeView): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadTreeView
        Inherits SkinnedControl
    End Class
End Namespace
