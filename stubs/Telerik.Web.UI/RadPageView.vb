' Stand-in for the UI library's page view (Telerik.Web.UI.RadPageView): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadPageView
        Inherits System.Web.UI.WebControls.WebControl

        Public Sub New()
            MyBase.New(System.Web.UI.HtmlTextWriterTag.Div)
        End Sub

        Public Property Selected As Boolean
    End Class
End Namespace
