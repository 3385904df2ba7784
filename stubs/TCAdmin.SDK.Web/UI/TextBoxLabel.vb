' Stand-in for the SDK's text box label (TCAdmin.SDK.Web.UI.TextBoxLabel): a text box that shows its
' text as a label while it is read-only (HTML-encoded unless HtmlEncode is off), with the names of
' the skins of both looks.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class TextBoxLabel
        Inherits System.Web.UI.WebControls.TextBox

        Public Property LabelSkinID As String
        Public Property TextBoxSkinID As String

        Public Property HtmlEncode As Boolean
            Get
                Return CBool(If(Me.ViewState("HtmlEncode"), True))
            End Get
            Set(value As Boolean)
                Me.ViewState("HtmlEncode") = value
            End Set
        End Property

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If Not Me.ReadOnly Then
                MyBase.Render(writer)
                Return
            End If
            writer.AddAttribute(HtmlTextWriterAttribute.Id, Me.ClientID)
            writer.RenderBeginTag(HtmlTextWriterTag.Span)
            If Me.HtmlEncode Then writer.WriteEncodedText(Me.Text) Else writer.Write(Me.Text)
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
