' Stand-in for the UI library's tab strip (Telerik.Web.UI.RadTabStrip): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadTabStrip
        Inherits SkinnedControl
    End Class
End Namespace
