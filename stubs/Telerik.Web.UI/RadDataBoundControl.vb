' Stand-in for the UI library's base of its data-bound controls (Telerik.Web.UI.RadDataBoundControl):
' a skinned control; the tool bar and the tab strip are.
Namespace Telerik.Web.UI
    Public MustInherit Class RadDataBoundControl
        Inherits SkinnedControl
    End Class
End Namespace
