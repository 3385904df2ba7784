' Builds the fixed control tree for the file system permissions user control, set up to be reached
' at the virtual path assigned in the constructor. FrameworkInitialize hands the control to
' __BuildControlTree, which adds one header panel, and that panel's builder calls the tab strip,
' toolbar and multipage builders in that order. Each builder stores its control in an inherited
' field before returning it, so the code-behind can reach every named part. The tab strip finds
' its multipage, and the tab finds its page view, only through matching ID strings. Renaming any
' of those IDs on one side alone breaks the link.
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports Web.GameHosting

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_gamefilesystempermissions_ascx
    Inherits Global.Web.GameHosting.GameFileSystemPermissions1

    ''' <summary>
    ''' Shared across all instances, so the string resource is read only by the first instance built
    ''' in the process and reused by every later one.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameFileSystemPermissions.ascx"
        If Not __initialized Then
            ' The flag is set only after the read succeeds, so a failed read is tried again by the
            ' next instance.
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabFileSystemPermissions() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        ' The field is assigned before the properties are set, so the code-behind sees the same
        ' object that ends up in the tab collection.
        Me.TabFileSystemPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "File System Permissions"
        ctrl.PageViewID = "PageViewFileSystemPermissions"
        ' The PageViewID set above must equal the ID given in
        ' __BuildControlPageViewFileSystemPermissions, or selecting this tab shows nothing.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFileSystemPermissions")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        ' The collection gets exactly one tab, which is why SelectedIndex 0 in the tab strip
        ' builder is always in range.
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabFileSystemPermissions()
        __ctrl.Add(tab)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripFileSystemPermissions() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripFileSystemPermissions = ctrl
        ' SkinID is set before ApplyStyleSheetSkin because the theme skin is chosen by SkinID;
        ' reversing the two lines would apply the default skin instead.
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripFileSystemPermissions"
        ' Must match the ID set in __BuildControlRadMultiPageFileSystemPermissions.
        ctrl.MultiPageID = "RadMultiPageFileSystemPermissions"
        ctrl.SelectedIndex = 0
        ' The strip is not rendered unless the code-behind sets Visible back to True.
        ctrl.Visible = False
        Me.__BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ' Ties the nested user control to this page so it can build its own children before its
        ' properties are set below.
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        ctrl.DisableTopBorder = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVirtualFileSystem1() As interface_base_usercontrols_virtualfilesystem_ascx
        Dim ctrl As New interface_base_usercontrols_virtualfilesystem_ascx()
        Me.VirtualFileSystem1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "VirtualFileSystem1"
        ' These three flags limit the browser: no new entries, no removal of the root, and paths
        ' taken as relative.
        ctrl.CanAddNew = False
        ctrl.CanRemoveRoot = False
        ctrl.RelativeMode = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewFileSystemPermissions() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewFileSystemPermissions = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewFileSystemPermissions"
        ' Selected here and SelectedIndex 0 on the multipage both point at this single view, so it
        ' shows without any tab click.
        ctrl.Selected = True
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim fileSystem As interface_base_usercontrols_virtualfilesystem_ascx = Me.__BuildControlVirtualFileSystem1()
        parser.AddParsedSubObject(fileSystem)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageFileSystemPermissions() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageFileSystemPermissions = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageFileSystemPermissions"
        ctrl.SelectedIndex = 0
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim pageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewFileSystemPermissions()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        ' The div holds only the tab strip and toolbar; the multipage is added after the closing
        ' div, outside it.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripFileSystemPermissions()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageFileSystemPermissions()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamefilesystempermissions_ascx)
        Dim container As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        ' The container panel becomes the only server child of this control; every other control
        ' sits somewhere beneath it.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(container)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Base setup runs first, then the resource pointer is set, then the tree is built, so all
        ' children exist before later page stages run.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
