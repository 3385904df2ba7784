' Stand-in for the UI library's splitter (Telerik.Web.UI.RadSplitter): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadSplitter
        Inherits SkinnedControl
    End Class
End Namespace
