' Stand-in for the UI library's base of the items its controls hold (Telerik.Web.UI.ControlItem),
' such as a tab: a web control that its owner draws.
Namespace Telerik.Web.UI
    Public Class ControlItem
        Inherits System.Web.UI.WebControls.WebControl
    End Class
End Namespace
