' Stand-in for the UI library's split bar between a splitter's panes (Telerik.Web.UI.RadSplitBar):
' the browser-side splitter draws it; on the server it draws nothing.
Namespace Telerik.Web.UI
    Public Enum SplitBarCollapseMode
        None
        Forward
        Backward
        Both
    End Enum

    Public Class RadSplitBar
        Inherits System.Web.UI.WebControls.WebControl

        Public Property CollapseMode As SplitBarCollapseMode

        Protected Overrides Sub Render(writer As System.Web.UI.HtmlTextWriter)
        End Sub
    End Class
End Namespace
