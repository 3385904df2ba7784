' Stand-in for the UI library's tab strip (Telerik.Web.UI.RadTabStrip): a div with one link per
' visible tab, to the page view (in the multi-page named by MultiPageID) that the tab shows. All page
' views are drawn, so the links lead down the page.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadTabStrip
        Inherits RadDataBoundControl

        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property MultiPageID As String
        Public Property SelectedIndex As Integer
        Public Property AutoPostBack As Boolean
        ''' <summary>Scroll the tabs one at a time when they overflow; the stand-in strip wraps them.</summary>
        Public Property PerTabScrolling As Boolean
        ''' <summary>The validators checked when a tab switch posts back; the stand-in strip switches in the browser.</summary>
        Public Property ValidationGroup As String

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            MyBase.RenderContents(writer)
            Dim multiPage As Control = If(String.IsNullOrEmpty(Me.MultiPageID), Nothing, Me.NamingContainer.FindControl(Me.MultiPageID))
            For Each tab As RadTab In Me.Tabs
                If Not tab.Visible Then Continue For
                Dim view As Control = If(multiPage Is Nothing OrElse String.IsNullOrEmpty(tab.PageViewID), Nothing, multiPage.FindControl(tab.PageViewID))
                If view IsNot Nothing Then writer.AddAttribute(HtmlTextWriterAttribute.Href, "#" & view.ClientID)
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(Me.Tabs.IndexOf(tab) = Me.SelectedIndex, "rtsLink rtsSelected", "rtsLink"))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(tab.Text)
                writer.RenderEndTag()
            Next
        End Sub
    End Class
End Namespace
