Option Strict On
Option Explicit On

Imports System.Web.Profile
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_voiceservers_ascx
        Inherits Global.Web.GameHosting.VoiceServers1

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/VoiceServers.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Shadows ReadOnly Property Profile() As DefaultProfile
            Get
                Return CType(Me.Context.Profile, DefaultProfile)
            End Get
        End Property

        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return false
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabTeamSpeakServers() As Global.Telerik.Web.UI.RadTab
            Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            TabTeamSpeakServers = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Teamspeak Services"
            tab.PageViewID = "PageViewTeamSpeakServers"
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabTeamSpeakServers")
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabOtherVoiceServers() As Global.Telerik.Web.UI.RadTab
            Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            TabOtherVoiceServers = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Voice Services"
            tab.PageViewID = "PageViewOtherVoiceServers"
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabOtherVoiceServers")
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabTeamSpeakServers2() As Global.Telerik.Web.UI.RadTab
            Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            TabTeamSpeakServers2 = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Teamspeak Services"
            tab.PageViewID = "PageViewTeamSpeakServers"
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabTeamSpeakServers2")
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tabTeamSpeak As Global.Telerik.Web.UI.RadTab = __BuildControlTabTeamSpeakServers()
            __ctrl.Add(tabTeamSpeak)
            Dim tabOther As Global.Telerik.Web.UI.RadTab = __BuildControlTabOtherVoiceServers()
            __ctrl.Add(tabOther)
            Dim tabTeamSpeak2 As Global.Telerik.Web.UI.RadTab = __BuildControlTabTeamSpeakServers2()
            __ctrl.Add(tabTeamSpeak2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripVoiceServers() As Global.Telerik.Web.UI.RadTabStrip
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
            RadTabStripVoiceServers = tabStrip
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripVoiceServers"
            tabStrip.MultiPageID = "RadMultiPageVoiceServers"
            tabStrip.SelectedIndex = 0
            __BuildControl__control2(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridTeamSpeakServers() As interface_base_usercontrols_grid_grid_ascx
            Dim grid As interface_base_usercontrols_grid_grid_ascx = New interface_base_usercontrols_grid_grid_ascx()
            GridTeamSpeakServers = grid
            grid.InitializeAsUserControl(Me.Page)
            grid.ID = "GridTeamSpeakServers"
            grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            grid.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.TeamSpeakService"
            grid.OnRowClickUrl = "~/Interface/GameHosting/TeamSpeakServiceHome.aspx?tsid={0}&port={1}"
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTeamSpeakServers() As Global.Telerik.Web.UI.RadPageView
            Dim pageView As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            PageViewTeamSpeakServers = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewTeamSpeakServers"
            pageView.Selected = True
            Dim grid As interface_base_usercontrols_grid_grid_ascx
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            grid = __BuildControlGridTeamSpeakServers()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridVoiceServers() As interface_base_usercontrols_grid_grid_ascx
            Dim grid As interface_base_usercontrols_grid_grid_ascx = New interface_base_usercontrols_grid_grid_ascx()
            GridVoiceServers = grid
            grid.InitializeAsUserControl(Me.Page)
            grid.ID = "GridVoiceServers"
            grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            grid.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.Service"
            grid.OnRowClickUrl = "~/Interface/GameHosting/ServiceHome.aspx?serviceid={0}"
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewOtherVoiceServers() As Global.Telerik.Web.UI.RadPageView
            Dim pageView As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            PageViewOtherVoiceServers = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewOtherVoiceServers"
            Dim grid As interface_base_usercontrols_grid_grid_ascx
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            grid = __BuildControlGridVoiceServers()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageVoiceServers() As Global.Telerik.Web.UI.RadMultiPage
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
            RadMultiPageVoiceServers = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageVoiceServers"
            multiPage.SelectedIndex = 0
            Dim pageViewTeamSpeak, pageViewOther As Global.Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            pageViewTeamSpeak = __BuildControlPageViewTeamSpeakServers()
            parser.AddParsedSubObject(pageViewTeamSpeak)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            pageViewOther = __BuildControlPageViewOtherVoiceServers()
            parser.AddParsedSubObject(pageViewOther)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return multiPage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div>" & vbCrLf & "            "))
            tabStrip = __BuildControlRadTabStripVoiceServers()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
            multiPage = __BuildControlRadMultiPageVoiceServers()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_voiceservers_ascx)
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(panel)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
