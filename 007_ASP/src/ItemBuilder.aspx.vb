' Builds a dialog page that edits a list of items in a hidden field and hands it back to the
' window that opened it. The constructor fills shared resource data and file dependencies once.
' FrameworkInitialize then builds the control tree under the Dialog master page. The tree is a
' panel holding the hidden field, a tab toolbar and a grid, followed by a script block. On first
' load the script copies the opener's field, named by the "items" query value, into the hidden
' field and posts back, and SetItemsAndClose copies it back to the opener.
Imports TCAdmin.SDK.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_common_itembuilder_aspx
    Inherits Web.Base.ItemBuilder
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by every instance, so the string resource and dependency list are read only on the
    ''' first construction and reused by later ones.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemBuilder.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' VB array bounds are inclusive, so dims of 3 give four slots, one for each file this
            ' page depends on.
            Dim dependencies(3) As String
            dependencies(0) = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemBuilder.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
            dependencies(2) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, and this value is set again on every construction, not only
        ' the first.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False means page event handlers are not wired up automatically by their method
    ''' names.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenFieldItems() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField
        __ctrl = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        ' The field is stored before any property is set, so the script renderer can read its
        ' ClientID later.
        Me.HiddenFieldItems = __ctrl
        __ctrl.ID = "HiddenFieldItems"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx
        __ctrl = New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        __ctrl.UseCellCss = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridItems() As interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As interface_base_usercontrols_grid_grid_ascx
        __ctrl = New interface_base_usercontrols_grid_grid_ascx()
        Me.GridItems = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridItems"
        ' The grid is used as a plain list, with add, cache, export, filter, settings, refresh,
        ' sort and group all switched off while header and footer stay visible.
        __ctrl.CanAddNew = False
        __ctrl.EnableCache = False
        __ctrl.EnableExport = False
        __ctrl.EnableFiltering = False
        __ctrl.EnableGridSettings = False
        __ctrl.ShowFooter = True
        __ctrl.ShowHeader = True
        __ctrl.EnableRefresh = False
        __ctrl.EnableSorting = False
        __ctrl.EnableGrouping = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim hiddenField As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim grid As interface_base_usercontrols_grid_grid_ascx
        ' Children are added through the parser interface in markup order, so the literal div tags
        ' wrap the hidden field and toolbar, then the grid.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        hiddenField = Me.__BuildControlHiddenFieldItems()
        __parser.AddParsedSubObject(hiddenField)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBar = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(toolBar)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
        grid = Me.__BuildControlGridItems()
        __parser.AddParsedSubObject(grid)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock
        __ctrl = New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "RadScriptBlock1"
        ' The script block has no child controls; its whole output comes from the render delegate
        ' below, which runs at render time when ClientIDs are known.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    ")
        ' LoadItems is emitted only on the first GET. It pulls the opener's value into the hidden
        ' field and submits the form, so the server receives the items in the postback that
        ' follows, and later postbacks don't reload them.
        If Not Me.IsPostBack Then
            __w.Write(vbCrLf & "    function LoadItems()" & vbCrLf & "    {" & vbCrLf & "         $get('")
            __w.Write(Me.HiddenFieldItems.ClientID)
            __w.Write("').value = window.opener.$get('")
            ' The query value is the ID of an element in the opener window; it is escaped for a
            ' JavaScript string literal because it sits inside quotes in the script.
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.QueryString("items")))
            __w.Write("').value;" & vbCrLf & "         $get('")
            __w.Write(Me.Form.ClientID)
            __w.Write("').submit();" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    AttachEvent(window,'load',LoadItems);" & vbCrLf & "    ")
        End If
        ' SetItemsAndClose is emitted on every request. It copies the hidden field back into the
        ' opener's element and then calls CancelDialog.
        __w.Write(vbCrLf & "    " & vbCrLf & "    function SetItemsAndClose()" & vbCrLf & "    {" & vbCrLf & "        window.opener.$get('")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.QueryString("items")))
        __w.Write("').value = $get('")
        __w.Write(Me.HiddenFieldItems.ClientID)
        __w.Write("').value;" & vbCrLf & "        CancelDialog();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' This literal's text comes from the string resource, so SetStringResourcePointer in
        ' FrameworkInitialize must run before this builder does.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 517, True))
        panel = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        scriptBlock = Me.__BuildControlRadScriptBlock1()
        __parser.AddParsedSubObject(scriptBlock)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_common_itembuilder_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
        __ctrl.IsDialog = True
        ' View state is always encrypted for this page, whatever the controls request.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The content is handed to the master page's ContentPlaceHolderMain as a template, so
        ' __BuildControlContent1 runs when the master instantiates it, not here.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The resource pointer is set before the tree is built because resource-based literals in
        ' the content read from it.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' The shared dependency list is added to every instance so that changes to any of the four
        ' files invalidate the page.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' The constant stays fixed for this page type and is not computed at run time.
        Return -681931032
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Request handling is left entirely to the base page, which runs FrameworkInitialize and
        ' the page lifecycle.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
