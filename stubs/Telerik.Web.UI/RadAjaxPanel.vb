' Stand-in for the UI library's AJAX panel (Telerik.Web.UI.RadAjaxPanel): a div that renders its
' children; its content is sent back with the whole page.
Namespace Telerik.Web.UI
    Public Class RadAjaxPanel
        Inherits System.Web.UI.WebControls.Panel

        Public Property EnableAJAX As Boolean
    End Class
End Namespace
