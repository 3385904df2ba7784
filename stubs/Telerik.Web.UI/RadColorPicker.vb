' Stand-in for the UI library's color picker (Telerik.Web.UI.RadColorPicker, PaletteModes): the
' browser's color input; the chosen color comes back on postback.
Imports System.Collections.Specialized
Imports System.Web.UI

Namespace Telerik.Web.UI
    <Flags>
    Public Enum PaletteModes
        WebPalette = 1
        RGBSliders = 2
        HSB = 4
        HSV = 8
        All = 15
    End Enum

    Public Class RadColorPicker
        Inherits System.Web.UI.WebControls.WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Public Property PaletteModes As PaletteModes
        Public Property ShowIcon As Boolean
        Public Property EnableCustomColor As Boolean

        Public Property SelectedColor As System.Drawing.Color
            Get
                Dim html As String = CStr(Me.ViewState("SelectedColor"))
                Return If(html Is Nothing, System.Drawing.Color.Black, System.Drawing.ColorTranslator.FromHtml(html))
            End Get
            Set(value As System.Drawing.Color)
                Me.ViewState("SelectedColor") = String.Format("#{0:x2}{1:x2}{2:x2}", value.R, value.G, value.B)
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, Me.UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(CStr(Me.ViewState("SelectedColor")), "#000000"))
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If String.IsNullOrEmpty(posted) Then Return False
            Try
                Me.SelectedColor = System.Drawing.ColorTranslator.FromHtml(posted)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
            End Try
            Return False
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class
End Namespace
