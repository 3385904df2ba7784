' Stand-in for the UI library's tool bar button (Telerik.Web.UI.RadToolBarButton): its icon and a
' submit button with its text that raises its tool bar's ButtonClick; a button with a NavigateUrl
' is a link instead, and one that does not post back shows its icon alone.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadToolBarButton
        Inherits RadToolBarItem
        Implements IPostBackEventHandler

        Public Property ImageUrl As String
        Public Property NavigateUrl As String
        Public Property CommandName As String
        Public Property PostBack As Boolean = True

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim toolBar As RadToolBar = TryCast(Me.NamingContainer, RadToolBar)
            If toolBar IsNot Nothing Then toolBar.OnButtonClick(Me)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim isLink As Boolean = Not String.IsNullOrEmpty(Me.NavigateUrl)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, ("rtbItem " & Me.CssClass).Trim())
            writer.RenderBeginTag(HtmlTextWriterTag.Li)
            If isLink Then
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Me.ResolveClientUrl(Me.NavigateUrl))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
            End If
            If Not String.IsNullOrEmpty(Me.ImageUrl) Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, Me.ResolveClientUrl(Me.ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, String.Empty)
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            End If
            If isLink Then
                writer.WriteEncodedText(If(Me.Text, String.Empty))
                writer.RenderEndTag()
            ElseIf Me.PostBack Then
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "submit")
                writer.AddAttribute(HtmlTextWriterAttribute.Name, Me.UniqueID)
                writer.AddAttribute(HtmlTextWriterAttribute.Value, If(Me.Text, String.Empty))
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtbButton")
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
