' Stand-in for the UI library's window manager (Telerik.Web.UI.RadWindowManager): a plain container
' that renders its children (the windows open in the browser).
Namespace Telerik.Web.UI
    Public Class RadWindowManager
        Inherits System.Web.UI.Control
    End Class
End Namespace
