' Stand-in for the UI library's script block (Telerik.Web.UI.RadScriptBlock): a plain container that
' renders its children.
Namespace Telerik.Web.UI
    Public Class RadScriptBlock
        Inherits System.Web.UI.Control
    End Class
End Namespace
