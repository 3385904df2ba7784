' Stand-in for the UI library's splitter pane (Telerik.Web.UI.RadPane): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadPane
        Inherits System.Web.UI.WebControls.WebControl

        Public Sub New()
            MyBase.New(System.Web.UI.HtmlTextWriterTag.Div)
        End Sub
    End Class
End Namespace
