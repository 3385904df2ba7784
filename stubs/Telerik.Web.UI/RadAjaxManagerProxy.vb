' Stand-in for the UI library's AJAX manager proxy (Telerik.Web.UI.RadAjaxManagerProxy): renders
' nothing; postbacks send the whole page.
Namespace Telerik.Web.UI
    Public Class RadAjaxManagerProxy
        Inherits System.Web.UI.Control
    End Class
End Namespace
