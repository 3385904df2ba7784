' Stand-in for the UI library's code block (Telerik.Web.UI.RadCodeBlock): a plain container that
' renders its children.
Namespace Telerik.Web.UI
    Public Class RadCodeBlock
        Inherits System.Web.UI.Control
    End Class
End Namespace
