' Stand-in for the UI library's splitter bar (Telerik.Web.UI.RadSplitBar, SplitBarCollapseMode):
' the bar between two panes, which the browser-side library drags and collapses; here an empty div.
Namespace Telerik.Web.UI
    Public Class RadSplitBar
        Inherits System.Web.UI.WebControls.WebControl

        Public Sub New()
            MyBase.New(System.Web.UI.HtmlTextWriterTag.Div)
        End Sub

        Public Property CollapseMode As SplitBarCollapseMode
    End Class

    Public Enum SplitBarCollapseMode
        None
        Forward
        Backward
        Both
    End Enum
End Namespace
