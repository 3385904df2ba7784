' Stand-in for the UI library's site map (Telerik.Web.UI.RadSiteMap, RadSiteMapNode and the level
' settings): a table of links to its nodes, as many columns a row as the first level's list layout
' asks for.
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public Class RadSiteMap
        Inherits SkinnedControl

        Public Property ShowNodeLines As Boolean
        Public ReadOnly Property LevelSettings As New SiteMapLevelSettingCollection()
        Public ReadOnly Property Nodes As New List(Of RadSiteMapNode)()

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim columns As Integer = If(LevelSettings.Count > 0, Math.Max(1, LevelSettings(0).ListLayout.RepeatColumns), 1)
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            For i As Integer = 0 To Nodes.Count - 1
                If i Mod columns = 0 Then writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Me.ResolveClientUrl(Nodes(i).NavigateUrl))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Nodes(i).Text)
                writer.RenderEndTag()
                writer.RenderEndTag()
                If i Mod columns = columns - 1 OrElse i = Nodes.Count - 1 Then writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadSiteMapNode
        Public Property Text As String
        Public Property NavigateUrl As String

        Public Sub New(text As String, navigateUrl As String)
            Me.Text = text
            Me.NavigateUrl = navigateUrl
        End Sub
    End Class

    Public Class SiteMapLevelSettingCollection
        Inherits List(Of SiteMapLevelSetting)
    End Class

    Public Class SiteMapLevelSetting
        Public Property Level As Integer
        Public ReadOnly Property ListLayout As New SiteMapListLayoutSetting()
    End Class

    Public Class SiteMapListLayoutSetting
        Public Property RepeatColumns As Integer = 1
        Public Property AlignRows As Boolean
    End Class
End Namespace
