Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicecmdline_ascx
        Inherits Global.Web.GameHosting.ServiceCmdLine1

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceCmdLine.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabPredefCmdLines() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            TabPredefCmdLines = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Predefined Commandlines"
            tab.PageViewID = "PageViewPredefCmdLines"
            DirectCast(tab, IAttributeAccessor).SetAttribute("ID", "TabPredefCmdLines")
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabCustomCmdLines() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            TabCustomCmdLines = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Custom Commandlines"
            tab.PageViewID = "PageViewCustomCmdLines"
            DirectCast(tab, IAttributeAccessor).SetAttribute("ID", "TabCustomCmdLines")
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTabs(ByVal collection As Telerik.Web.UI.RadTabCollection)
            Dim predefTab As Telerik.Web.UI.RadTab = __BuildControlTabPredefCmdLines()
            collection.Add(predefTab)
            Dim customTab As Telerik.Web.UI.RadTab = __BuildControlTabCustomCmdLines()
            collection.Add(customTab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripCmdLines() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStripCmdLines = tabStrip
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripCmdLines"
            tabStrip.MultiPageID = "RadMultiPageCmdLines"
            tabStrip.SelectedIndex = 0
            __BuildControlTabs(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridPredefCmdLines() As interface_base_usercontrols_grid_grid_ascx
            Dim grid As New interface_base_usercontrols_grid_grid_ascx()
            GridPredefCmdLines = grid
            grid.InitializeAsUserControl(Me.Page)
            grid.ID = "GridPredefCmdLines"
            grid.EnableExport = False
            grid.EnableFiltering = False
            grid.EnableGridSettings = False
            grid.PostBackOnRowClick = False
            grid.EnableRefresh = False
            grid.ShowCursorOnMouseOverRow = False
            grid.EnableCache = False
            grid.EnableGrouping = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewPredefCmdLines() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PageViewPredefCmdLines = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewPredefCmdLines"
            pageView.Selected = True
            Dim grid As interface_base_usercontrols_grid_grid_ascx
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            grid = __BuildControlGridPredefCmdLines()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridCustomCmdLines() As interface_base_usercontrols_grid_grid_ascx
            Dim grid As New interface_base_usercontrols_grid_grid_ascx()
            GridCustomCmdLines = grid
            grid.InitializeAsUserControl(Me.Page)
            grid.ID = "GridCustomCmdLines"
            grid.EnableExport = False
            grid.EnableFiltering = False
            grid.EnableGridSettings = False
            grid.PostBackOnRowClick = False
            grid.CanAddNew = True
            grid.EnableRefresh = False
            grid.EnableCache = False
            grid.EnableGrouping = False
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewCustomCmdLines() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PageViewCustomCmdLines = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewCustomCmdLines"
            Dim grid As interface_base_usercontrols_grid_grid_ascx
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            grid = __BuildControlGridCustomCmdLines()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageCmdLines() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPageCmdLines = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageCmdLines"
            multiPage.SelectedIndex = 0
            Dim predefPageView, customPageView As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            predefPageView = __BuildControlPageViewPredefCmdLines()
            parser.AddParsedSubObject(predefPageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            customPageView = __BuildControlPageViewCustomCmdLines()
            parser.AddParsedSubObject(customPageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return multiPage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            tabStrip = __BuildControlRadTabStripCmdLines()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPageCmdLines()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal container As interface_gamehosting_usercontrols_servicecmdline_ascx)
            Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(panel)
            container.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderContainer))
        End Sub

        Private Sub __RenderContainer(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            parameterContainer.Controls(0).RenderControl(writer)
            writer.Write(vbCrLf & vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function ToggleDontRestart1() {" & vbCrLf & "            var tb = $find(""")
            writer.Write(GridPredefCmdLines.ToolBar.ClientID)
            writer.Write(""");" & vbCrLf & "            var bt = tb.findItemByValue(""SkipRestart"");" & vbCrLf & "            bt.blur();" & vbCrLf & vbCrLf & "            var tb2 = $find(""")
            writer.Write(GridCustomCmdLines.ToolBar.ClientID)
            Me.WriteUTF8ResourceString(writer, 15528, 362, True)
            writer.Write(GridCustomCmdLines.ToolBar.ClientID)
            writer.Write(""");" & vbCrLf & "            var bt = tb.findItemByValue(""SkipRestart"");" & vbCrLf & "            bt.blur();" & vbCrLf & vbCrLf & "            var tb2 = $find(""")
            writer.Write(GridPredefCmdLines.ToolBar.ClientID)
            Me.WriteUTF8ResourceString(writer, 15890, 304, True)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
