' Stand-in for the UI library's dock (Telerik.Web.UI.RadDock): a box placed in a dock zone, known by
' its UniqueName, with a title bar (TitlebarContainer) holding its title and a close link that posts
' back and raises Command with the command name "Close"; its other children are its content.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadDock
        Inherits WebControl
        Implements IPostBackEventHandler, INamingContainer

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            Me.CssClass = "RadDock"
            Me.TitlebarContainer = New WebControl(HtmlTextWriterTag.Div) With {.ID = "T", .CssClass = "rdTitleBar"}
            Me.Controls.Add(Me.TitlebarContainer)
        End Sub

        Public Property Title As String
        Public Property UniqueName As String
        Public ReadOnly Property TitlebarContainer As WebControl

        Public Event Command As CommandEventHandler

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent Command(Me, New CommandEventArgs(eventArgument, Nothing))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Me.TitlebarContainer.RenderBeginTag(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rdTitle")
            writer.RenderBeginTag(HtmlTextWriterTag.Em)
            writer.WriteEncodedText(Me.Title)
            writer.RenderEndTag()
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rdClose")
            writer.AddAttribute(HtmlTextWriterAttribute.Href, Me.Page.ClientScript.GetPostBackClientHyperlink(Me, "Close", True))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.Write("[ x ]")
            writer.RenderEndTag()
            Me.TitlebarContainer.RenderEndTag(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rdContent")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            For Each child As Control In Me.Controls
                If child IsNot Me.TitlebarContainer Then child.RenderControl(writer)
            Next
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
