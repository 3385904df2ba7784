' Stand-in for the UI library's panel filled by browser-side requests
' (Telerik.Web.UI.RadXmlHttpPanel): a div that renders its children.
Namespace Telerik.Web.UI
    Public Class RadXmlHttpPanel
        Inherits System.Web.UI.WebControls.WebControl

        Public Sub New()
            MyBase.New(System.Web.UI.HtmlTextWriterTag.Div)
        End Sub

        Public Property EnableClientScriptEvaluation As Boolean
        Public Property OnClientResponseEnded As String
        Public Property WebMethodPath As String
        Public Property WebMethodName As String
    End Class
End Namespace
