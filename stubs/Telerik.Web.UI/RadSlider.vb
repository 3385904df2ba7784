' Stand-in for the UI library's slider (Telerik.Web.UI.RadSlider): a div that renders its children.
Namespace Telerik.Web.UI
    Public Class RadSlider
        Inherits System.Web.UI.WebControls.WebControl

        Public Sub New()
            MyBase.New(System.Web.UI.HtmlTextWriterTag.Div)
        End Sub

        ''' <summary>Names of browser-side functions.</summary>
        Public Property OnClientValueChanged As String
        Public Property OnClientLoad As String
    End Class
End Namespace
