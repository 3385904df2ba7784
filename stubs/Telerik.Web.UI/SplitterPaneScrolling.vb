' Stand-in for the UI library's pane scrolling (Telerik.Web.UI.SplitterPaneScrolling) and a pane's
' settings for the browser-side splitter (whether it scrolls, whether its size is locked).
Namespace Telerik.Web.UI
    Public Enum SplitterPaneScrolling
        Both
        X
        Y
        None
    End Enum

    Partial Public Class RadPane
        Public Property Scrolling As SplitterPaneScrolling
        Public Property Locked As Boolean
    End Class
End Namespace
