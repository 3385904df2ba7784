' Stand-in for the UI library's panel bar (Telerik.Web.UI.RadPanelBar, PanelBarExpandMode): a div
' holding a list of its items.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Enum PanelBarExpandMode
        SingleExpandedItem
        MultipleExpandedItems
        FullExpandedItem
    End Enum

    Public Class RadPanelBar
        Inherits SkinnedControl

        Public Property PersistStateInCookie As Boolean
        Public Property ExpandMode As PanelBarExpandMode
        Public ReadOnly Property ExpandAnimation As New AnimationSettings()
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()
        Public ReadOnly Property Items As RadPanelItemCollection = New RadPanelItemCollection(Me)

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            MyBase.RenderContents(writer)
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
