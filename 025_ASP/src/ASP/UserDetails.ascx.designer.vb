Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_tcadminftp_usercontrols_userdetails_ascx
        Inherits Global.Web.TCAdminFtp.UserDetails

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/TCAdminFtp/UserControls/UserDetails.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabCustomVirtualDirectories() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabCustomVirtualDirectories = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Custom Virtual Directories"
            ctrl.PageViewID = "PageViewCustomVirtualDirectories"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustomVirtualDirectories")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabFtpSettings() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabFtpSettings = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "FTP Settings"
            ctrl.PageViewID = "PageViewFtpSettings"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFtpSettings")
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tabCustom As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustomVirtualDirectories()
            __ctrl.Add(tabCustom)
            Dim tabFtp As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabFtpSettings()
            __ctrl.Add(tabFtp)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripFileSystemPermissions() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripFileSystemPermissions = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripFileSystemPermissions"
            ctrl.MultiPageID = "RadMultiPageFileSystemPermissions"
            ctrl.SelectedIndex = 0
            Me.__BuildControl__control2(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlVirtualFileSystem1() As interface_base_usercontrols_virtualfilesystem_ascx
            Dim ctrl As New interface_base_usercontrols_virtualfilesystem_ascx()
            Me.VirtualFileSystem1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "VirtualFileSystem1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewCustomVirtualDirectories() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewCustomVirtualDirectories = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewCustomVirtualDirectories"
            ctrl.Selected = True
            Dim fileSystem As interface_base_usercontrols_virtualfilesystem_ascx
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            fileSystem = Me.__BuildControlVirtualFileSystem1()
            parser.AddParsedSubObject(fileSystem)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewFtpSettings() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewFtpSettings = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewFtpSettings"
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        No settings yet..." & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageFileSystemPermissions() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageFileSystemPermissions = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageFileSystemPermissions"
            ctrl.SelectedIndex = 0
            Dim pageCustom, pageFtp As Global.Telerik.Web.UI.RadPageView
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            pageCustom = Me.__BuildControlPageViewCustomVirtualDirectories()
            parser.AddParsedSubObject(pageCustom)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            pageFtp = Me.__BuildControlPageViewFtpSettings()
            parser.AddParsedSubObject(pageFtp)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = Me.__BuildControlRadTabStripFileSystemPermissions()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            toolBar = Me.__BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            multiPage = Me.__BuildControlRadMultiPageFileSystemPermissions()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_tcadminftp_usercontrols_userdetails_ascx)
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(panel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
