' Stand-in for the UI library's splitter (Telerik.Web.UI.RadSplitter): a div that renders its
' children, side by side when its Orientation is Vertical (the browser-side library sizes the panes).
Namespace Telerik.Web.UI
    Public Class RadSplitter
        Inherits SkinnedControl

        Public Property Orientation As System.Web.UI.WebControls.Orientation = System.Web.UI.WebControls.Orientation.Horizontal
        Public Property BorderSize As Integer
        Public Property PanesBorderSize As Integer
        Public Property VisibleDuringInit As Boolean = True
        Public Property ResizeWithBrowserWindow As Boolean

        Protected Overrides Sub AddAttributesToRender(writer As System.Web.UI.HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Me.Orientation = System.Web.UI.WebControls.Orientation.Vertical Then writer.AddStyleAttribute("display", "flex")
        End Sub
    End Class
End Namespace
