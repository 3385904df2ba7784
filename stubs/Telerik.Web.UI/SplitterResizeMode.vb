' Stand-in for the UI library's splitter resize modes (Telerik.Web.UI.SplitterResizeMode), for the
' browser-side splitter: which pane takes a change of size.
Namespace Telerik.Web.UI
    Public Enum SplitterResizeMode
        AdjacentPane
        Proportional
        EndPane
    End Enum

    Partial Public Class RadSplitter
        Public Property ResizeMode As SplitterResizeMode
    End Class
End Namespace
