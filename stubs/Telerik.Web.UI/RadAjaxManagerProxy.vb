' Stand-in for the UI library's AJAX manager proxy (Telerik.Web.UI.RadAjaxManagerProxy): renders
' nothing; postbacks send the whole page.
Namespace Telerik.Web.UI
    Public Class RadAjaxManagerProxy
        Inherits System.Web.UI.Control

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()
    End Class
End Namespace
