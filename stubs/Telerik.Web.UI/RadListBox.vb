' Stand-in for the UI library's list box (Telerik.Web.UI.RadListBox): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadListBox
        Inherits SkinnedControl
    End Class
End Namespace
