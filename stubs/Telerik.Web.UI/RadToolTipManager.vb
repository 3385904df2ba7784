' Stand-in for the UI library's tool tip manager (Telerik.Web.UI.RadToolTipManager): the browser-side
' library shows the tool tips it makes; on the server it draws nothing.
Namespace Telerik.Web.UI
    Public Class RadToolTipManager
        Inherits System.Web.UI.Control
    End Class
End Namespace
