' Stand-in for the UI library's AJAX control base (Telerik.Web.UI.RadAjaxControl): whether it
' sends its requests as AJAX requests.
Namespace Telerik.Web.UI
    Public MustInherit Class RadAjaxControl
        Inherits System.Web.UI.Control

        Public Property EnableAJAX As Boolean = True
    End Class
End Namespace
