' Stand-in for the UI library's panel bar item (Telerik.Web.UI.RadPanelItem,
' RadPanelItemCollection): a list item with a link, an icon and a text, and the list of its own
' items, shown while it is expanded; or, with an item template, that template's content.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadPanelItem
        Inherits Control

        Public Property Value As String
        Public Property Text As String
        Public Property NavigateUrl As String
        Public Property ImageUrl As String
        Public Property PreventCollapse As Boolean
        Public Property Expanded As Boolean
        Public ReadOnly Property Items As RadPanelItemCollection = New RadPanelItemCollection(Me)
        Public Property ToolTip As String
        Public Property BorderStyle As System.Web.UI.WebControls.BorderStyle

        Private _itemTemplate As ITemplate

        ''' <summary>The item's own content, drawn in place of its link and items.</summary>
        Public Property ItemTemplate As ITemplate
            Get
                Return _itemTemplate
            End Get
            Set(value As ITemplate)
                _itemTemplate = value
                If value IsNot Nothing Then value.InstantiateIn(Me)
            End Set
        End Property

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Li)
            If _itemTemplate IsNot Nothing Then
                Me.RenderChildren(writer)
                writer.RenderEndTag()
                Return
            End If
            If Not String.IsNullOrEmpty(Me.ToolTip) Then writer.AddAttribute(HtmlTextWriterAttribute.Title, Me.ToolTip)
            If Not String.IsNullOrEmpty(Me.NavigateUrl) Then writer.AddAttribute(HtmlTextWriterAttribute.Href, Me.ResolveClientUrl(Me.NavigateUrl))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            If Not String.IsNullOrEmpty(Me.ImageUrl) Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, Me.ResolveClientUrl(Me.ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, String.Empty)
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            End If
            writer.WriteEncodedText(If(Me.Text, String.Empty))
            writer.RenderEndTag()
            If Me.HasControls() Then
                If Not Me.Expanded Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
                writer.RenderBeginTag(HtmlTextWriterTag.Ul)
                Me.RenderChildren(writer)
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadPanelItemCollection
        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Sub Add(item As RadPanelItem)
            _owner.Controls.Add(item)
        End Sub
    End Class
End Namespace
