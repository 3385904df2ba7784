' Stand-in for the UI library's multi-page (Telerik.Web.UI.RadMultiPage, MultiPageScrollBars): a
' div holding its page views, scrolling as ScrollBars says.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Enum MultiPageScrollBars
        None
        Auto
        Hidden
        Vertical
        Both
    End Enum

    Public Class RadMultiPage
        Inherits RadWebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property ScrollBars As MultiPageScrollBars
        Public Property SelectedIndex As Integer

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Me.ScrollBars = MultiPageScrollBars.Auto OrElse Me.ScrollBars = MultiPageScrollBars.Both Then writer.AddStyleAttribute(HtmlTextWriterStyle.Overflow, "auto")
            If Me.ScrollBars = MultiPageScrollBars.Vertical Then writer.AddStyleAttribute(HtmlTextWriterStyle.OverflowY, "auto")
            If Me.ScrollBars = MultiPageScrollBars.Hidden Then writer.AddStyleAttribute(HtmlTextWriterStyle.Overflow, "hidden")
        End Sub
    End Class
End Namespace
