Imports System.Globalization
Imports System.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the progress bar (~/Interface/Base/UserControls/Progress/ProgressBar.ascx): a bar
    ''' filled to Value percent (0 to 100), with the percent as its title.
    ''' </summary>
    Public Class ProgressBar
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Public Property Value As Integer
            Get
                Return CInt(If(Me.ViewState("Value"), 0))
            End Get
            Set(value As Integer)
                Me.ViewState("Value") = Math.Max(0, Math.Min(100, value))
            End Set
        End Property

        ''' <summary>The text drawn over the bar (none: the bar alone).</summary>
        Protected Overridable ReadOnly Property BarText As String
            Get
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim percent As String = Me.Value.ToString(CultureInfo.InvariantCulture)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, Me.ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "ProgressBar")
            writer.AddAttribute(HtmlTextWriterAttribute.Title, percent & "%")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "200px")
            writer.AddStyleAttribute("border", "1px solid #999")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Position, "relative")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "ProgressBarValue")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, percent & "%")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "14px")
            writer.AddStyleAttribute(HtmlTextWriterStyle.BackgroundColor, "#6a9")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            writer.RenderEndTag()
            If Not String.IsNullOrEmpty(Me.BarText) Then
                writer.AddStyleAttribute(HtmlTextWriterStyle.Position, "absolute")
                writer.AddStyleAttribute(HtmlTextWriterStyle.Top, "0")
                writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
                writer.AddStyleAttribute(HtmlTextWriterStyle.TextAlign, "center")
                writer.RenderBeginTag(HtmlTextWriterTag.Span)
                writer.WriteEncodedText(Me.BarText)
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
