' Stand-in for the UI library's tool bar button (Telerik.Web.UI.RadToolBarButton): shows its icon.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadToolBarButton
        Inherits Control

        Public Property ImageUrl As String

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If String.IsNullOrEmpty(Me.ImageUrl) Then Return
            writer.AddAttribute(HtmlTextWriterAttribute.Src, Me.ResolveClientUrl(Me.ImageUrl))
            writer.AddAttribute(HtmlTextWriterAttribute.Alt, String.Empty)
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
