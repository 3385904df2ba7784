' Stand-in for the UI library's splitter (Telerik.Web.UI.RadSplitter): a div that renders its
' children; its layout settings are for the browser-side splitter. The split bar between panes
' (RadSplitBar) draws nothing.
Namespace Telerik.Web.UI
    Public Class RadSplitter
        Inherits SkinnedControl

        Public Property BorderSize As Integer
        Public Property PanesBorderSize As Integer
        Public Property Orientation As System.Web.UI.WebControls.Orientation
        Public Property VisibleDuringInit As Boolean = True
    End Class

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
