' Stand-in for the UI library's AJAX loading panel (Telerik.Web.UI.RadAjaxLoadingPanel): a hidden
' div; postbacks send the whole page, so there is no partial request to show it over.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadAjaxLoadingPanel
        Inherits System.Web.UI.WebControls.WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property IsSticky As Boolean
        ''' <summary>Times in milliseconds.</summary>
        Public Property MinDisplayTime As Integer
        Public Property InitialDelayTime As Integer
        Public Property Transparency As Integer

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End Sub
    End Class
End Namespace
