' Builds a panel holding a two-tab strip and a matching multipage. The first tab's page view holds
' a grid of custom variables with add and row-click links; the second holds a grid of default
' variables with adding turned off. Controls are built as a nested chain of builder functions:
' tree, panel, then tab strip and multipage, then page views, then grids. Each function stores its
' result in an inherited field. Tabs link to page views through PageViewID, and the strip links to
' the multipage through MultiPageID, so those strings must match the IDs set on the targets. The
' shared string-resource fields work as in other controls: read by the first constructor, then set
' in FrameworkInitialize.
Imports TCAdmin

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_gamecustomvariables_ascx
    Inherits Web.GameHosting.GameCustomVariables1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameCustomVariables.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabCustomVariables() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        TabCustomVariables = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Custom Variables"
        tab.PageViewID = "PageViewCustomVariables"
        ' The ID is written through the attribute accessor, so it goes into the tab's attribute
        ' collection rather than a server ID property.
        DirectCast(tab, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustomVariables")
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabDefaultVariables() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        TabDefaultVariables = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Default Variables"
        tab.PageViewID = "PageViewDefaultVariables"
        DirectCast(tab, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabDefaultVariables")
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        ' The order tabs are added sets their indexes: 0 for custom, 1 for default. This matches
        ' the order of page views in the multipage, which matters because both controls start at
        ' index 0.
        Dim customTab As Global.Telerik.Web.UI.RadTab = __BuildControlTabCustomVariables()
        __ctrl.Add(customTab)
        Dim defaultTab As Global.Telerik.Web.UI.RadTab = __BuildControlTabDefaultVariables()
        __ctrl.Add(defaultTab)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripVariables() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStripVariables = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripVariables"
        ' Must equal the multipage's ID, "RadMultiPageVariables", or clicking a tab will not
        ' switch views.
        tabStrip.MultiPageID = "RadMultiPageVariables"
        ' Starts on index 0, in step with the multipage's SelectedIndex and the custom page view's
        ' Selected flag, so the Custom Variables tab and its grid open together.
        tabStrip.SelectedIndex = 0
        __BuildControl__control2(tabStrip.Tabs)
        Return tabStrip
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridCustomVariables() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        GridCustomVariables = grid
        ' The grid is created with New rather than loaded from its markup, so this call gives it
        ' the page and lets it build its own child controls.
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridCustomVariables"
        ' The $[gameid] token is left in the URL for the grid to substitute; this code does no
        ' substitution itself.
        grid.AddNewUrl = "~/Interface/GameHosting/CreateGameCustomVariable.aspx?gameid=$[gameid]"
        grid.CanAddNew = True
        ' The data source is named by assembly and class strings, so a renamed class is not caught
        ' at compile time.
        grid.DataSourceAssembly = "TCAdmin.SDK"
        grid.DataSourceClass = "TCAdmin.SDK.Objects.CustomVariable"
        ' {0} and {1} are composite-format slots. If they are filled with a game id of 5 and a
        ' variable id of 12, in that order, the link reads ...?gameid=5&variableid=12.
        grid.OnRowClickUrl = "~/Interface/GameHosting/EditGameCustomVariable.aspx?gameid={0}&variableid={1}"
        Return grid
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewCustomVariables() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        PageViewCustomVariables = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewCustomVariables"
        ' Marked selected so this view is the one shown on first render, matching the tab strip's
        ' index 0.
        pageView.Selected = True
        Dim grid As interface_base_usercontrols_grid_grid_ascx
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        grid = __BuildControlGridCustomVariables()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return pageView
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridDefaultVariables() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        GridDefaultVariables = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridDefaultVariables"
        ' Adding is turned off and no add or row-click URL is set, so this grid has no links to
        ' create or edit pages.
        grid.CanAddNew = False
        grid.DataSourceAssembly = "TCAdmin.SDK"
        grid.DataSourceClass = "TCAdmin.SDK.Objects.DefaultVariable"
        Return grid
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewDefaultVariables() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        PageViewDefaultVariables = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewDefaultVariables"
        Dim grid As interface_base_usercontrols_grid_grid_ascx
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        grid = __BuildControlGridDefaultVariables()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return pageView
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageVariables() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPageVariables = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageVariables"
        multiPage.SelectedIndex = 0
        Dim customPageView, defaultPageView As Global.Telerik.Web.UI.RadPageView
        Dim parser As Global.System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        customPageView = __BuildControlPageViewCustomVariables()
        parser.AddParsedSubObject(customPageView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        defaultPageView = __BuildControlPageViewDefaultVariables()
        parser.AddParsedSubObject(defaultPageView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        ' The tab strip sits in its own div above the multipage, so the tabs render as a header
        ' row over the grids.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        tabStrip = __BuildControlRadTabStripVariables()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        multiPage = __BuildControlRadMultiPageVariables()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamecustomvariables_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The panel is this control's only child; everything else is nested inside it.
        parser.AddParsedSubObject(panel)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
