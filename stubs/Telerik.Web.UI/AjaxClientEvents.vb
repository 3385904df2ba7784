' Stand-in for the UI library's AJAX client events (Telerik.Web.UI.AjaxClientEvents): names of
' browser-side functions.
Namespace Telerik.Web.UI
    Public Class AjaxClientEvents
        Public Property OnRequestStart As String
        Public Property OnResponseEnd As String
    End Class
End Namespace
