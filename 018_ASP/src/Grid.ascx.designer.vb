Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_grid_grid_ascx
    Inherits Global.Web.Base.Grid

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Grid/Grid.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "WebGrid"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "HiddenFieldSelectedColumns"
        Return updatedControl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim gridControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control5()
        __ctrl.Add(gridControl)
        Dim columnsControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control6()
        __ctrl.Add(columnsControl)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "WebGrid"
        __BuildControl__control4(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control3()
        __ctrl.Add(setting)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManagerGrid() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim proxy As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManagerGrid = proxy
        proxy.ID = "RadAjaxManagerGrid"
        __BuildControl__control2(proxy.AjaxSettings)
        Return proxy
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        scriptBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return scriptBlock
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write("<script language=""javascript"" type=""text/javascript"">" & vbCrLf)
        If EnableGridSettings Then
            __w.Write(vbCrLf & "    function ")
            __w.Write(Me.WebGrid.ClientID)
            __w.Write("_OpenGridSettings()" & vbCrLf & "    {" & vbCrLf & "        window.DialogReturnValueField=""")
            __w.Write(Me.ClientID)
            __w.Write("ReturnValue"";" & vbCrLf & "        window.DialogUniqueId=""")
            __w.Write(Me.UniqueID)
            __w.Write(""";" & vbCrLf & "        ")
            If Me.TCAdminPage.DefaultAjaxManager IsNot Nothing AndAlso Me.TCAdminPage.DefaultAjaxManager.EnableAJAX Then
                __w.Write(vbCrLf & "        window.DialogAjaxManager=")
                __w.Write(Me.TCAdminPage.DefaultAjaxManager.ClientID)
                __w.Write(";" & vbCrLf & "        ")
            End If
            __w.Write(vbCrLf & "        url = String.format(""")
            __w.Write(Me.ResolveUrl(String.Format("~/Interface/Base/GridSettingsDialog.aspx?class={0}&selected_columns=", DataSourceClass)))
            __w.Write("{0}"" + $get(""")
            __w.Write(Me.HiddenFieldSelectedColumns.ClientID)
            __w.Write(""").value);" & vbCrLf & "        var raddiag=TCAdmin.Utility.openWindow(url, ""GridSettingsDialog"");" & vbCrLf & "        raddiag.remove_close(DefaultDialogCallBackFunction);" & vbCrLf & "        raddiag.add_close(DefaultDialogCallBackFunction);" & vbCrLf & "    }" & vbCrLf)
        End If
        If EnableRowSelection And EnableMultiRowSelection And EnableSelectAll Then
            __w.Write(vbCrLf & "/////////////////////" & vbCrLf & "// Select All Rows //" & vbCrLf & "/////////////////////" & vbCrLf & "function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_RowClick(rowIndex)  " & vbCrLf & "{" & vbCrLf & "    return false;" & vbCrLf & "}" & vbCrLf & "     " & vbCrLf & "function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_RowSelecting(rowObject)" & vbCrLf & "{" & vbCrLf & "  if(!window.event)" & vbCrLf & "  {" & vbCrLf & "    return true;" & vbCrLf & "  }" & vbCrLf & "  return (window.event.srcElement.tagName == ""INPUT"");" & vbCrLf & "}" & vbCrLf & vbCrLf & "function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_RowSelected()" & vbCrLf & "{" & vbCrLf & "    ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_CheckUncheckSelectAll();" & vbCrLf & "}" & vbCrLf & vbCrLf & "function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_RowDeselecting(rowObject)" & vbCrLf & "{" & vbCrLf & "    return true;" & vbCrLf & "}" & vbCrLf & " " & vbCrLf & "function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_RowDeselected()" & vbCrLf & "{" & vbCrLf & "    ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_CheckUncheckSelectAll();" & vbCrLf & "    return true;" & vbCrLf & "}" & vbCrLf & " " & vbCrLf & "function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_CheckUncheckSelectAll(e) " & vbCrLf & "{" & vbCrLf & "    /*if(e){" & vbCrLf & "        setTimeout('")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_CheckUncheckSelectAll()', 10);" & vbCrLf & "        return;" & vbCrLf & "    }" & vbCrLf & "    grid=$find(""")
            __w.Write(Me.Grid.ClientID)
            __w.Write(""");" & vbCrLf & "    var checkBox = $get(""")
            __w.Write(SelectAllCheckBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 0, 398, True)
            __w.Write(Me.Grid.ClientID)
            __w.Write("_CheckUncheckSelectAll);" & vbCrLf)
        End If
        If EnableMaxHeight Then
            __w.Write(vbCrLf & "    function ")
            __w.Write(Me.Grid.ClientID)
            __w.Write("_SetMaxHeight()" & vbCrLf & "    {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(""resizeGridToMaxHeight('")
            __w.Write(Me.Grid.ClientID)
            __w.Write("', '")
            __w.Write(ResizeParent.ClientID)
            __w.Write("');$get('")
            __w.Write(Me.Grid.ClientID)
            __w.Write("').style.visibility='';"");" & vbCrLf & "    }" & vbCrLf)
        End If
        __w.Write(vbCrLf & "</script>")
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        CType(toolBar, System.Web.UI.IAttributeAccessor).SetAttribute("CenterMessage", "True")
        toolBar.DisableBottomBorder = True
        Return toolBar
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control7(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.Telerik.Web.UI.GridPopUpSettings)
        __ctrl.ScrollBars = System.Web.UI.WebControls.ScrollBars.None
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As Global.Telerik.Web.UI.GridEditFormSettings)
        __BuildControl__control10(__ctrl.PopUpSettings)
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        __ctrl.AllowNaturalSort = True
        __ctrl.RetrieveAllDataFields = False
        __ctrl.TableLayout = Global.Telerik.Web.UI.GridTableLayout.Fixed
        __ctrl.GroupLoadMode = Global.Telerik.Web.UI.GridGroupLoadMode.Client
        __ctrl.GridLines = System.Web.UI.WebControls.GridLines.None
        __BuildControl__control9(__ctrl.EditFormSettings)
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.GridPagerStyle)
        __ctrl.AlwaysVisible = True
        __ctrl.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        __ctrl.Position = Global.Telerik.Web.UI.GridPagerPosition.Bottom
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.Telerik.Web.UI.GridAnimationSettings)
        __ctrl.AllowColumnReorderAnimation = False
        __ctrl.AllowColumnRevertAnimation = False
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        __ctrl.AllowColumnResize = True
        __ctrl.EnableRealTimeResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = True
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.Telerik.Web.UI.GridScrolling)
        __ctrl.AllowScroll = True
        __ctrl.UseStaticHeaders = True
        __ctrl.SaveScrollPosition = True
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.EnableDragToSelectRows = False
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = True
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.AllowGroupExpandCollapse = True
        __ctrl.AllowDragToGroup = True
        __BuildControl__control13(__ctrl.Animation)
        __BuildControl__control14(__ctrl.Resizing)
        __BuildControl__control15(__ctrl.Scrolling)
        __BuildControl__control16(__ctrl.Selecting)
    End Sub

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.ShowUnGroupButton = True
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlWebGrid() As Global.TCAdmin.SDK.Web.UI.RadGrid
        Dim grid As New Global.TCAdmin.SDK.Web.UI.RadGrid()
        Me.WebGrid = grid
        grid.SkinID = "Grid"
        grid.ApplyStyleSheetSkin(Me.Page)
        grid.ID = "WebGrid"
        grid.AllowPaging = True
        grid.AutoGenerateColumns = True
        grid.GridLines = System.Web.UI.WebControls.GridLines.None
        grid.AllowFilteringByColumn = True
        grid.EnableLinqExpressions = False
        grid.ShowGroupPanel = True
        __BuildControl__control7(grid.GroupingSettings)
        __BuildControl__control17(grid.GroupingSettings)
        __BuildControl__control8(grid.MasterTableView)
        __BuildControl__control11(grid.PagerStyle)
        __BuildControl__control12(grid.ClientSettings)
        Return grid
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlContainerBody() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ContainerBody = container
        CType(container, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow:hidden;")
        CType(container, System.Web.UI.IAttributeAccessor).SetAttribute("DontChangeOverFlow", "true")
        container.ID = "ContainerBody"
        Dim parser As System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim grid As Global.TCAdmin.SDK.Web.UI.RadGrid = __BuildControlWebGrid()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return container
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div style=""overflow:hidden;"">" & vbCrLf & "        "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Dim container As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlContainerBody()
        parser.AddParsedSubObject(container)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return panel
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenFieldGridSettings() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim hiddenField As New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldGridSettings = hiddenField
        hiddenField.ID = "HiddenFieldGridSettings"
        hiddenField.EnableViewState = False
        Return hiddenField
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenFieldSelectedColumns() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim hiddenField As New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldSelectedColumns = hiddenField
        hiddenField.ID = "HiddenFieldSelectedColumns"
        hiddenField.EnableViewState = False
        Return hiddenField
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_grid_grid_ascx)
        Dim ajaxProxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManagerGrid()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxProxy)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim gridSettingsField As Global.TCAdmin.SDK.Web.UI.HiddenField = __BuildControlHiddenFieldGridSettings()
        parser.AddParsedSubObject(gridSettingsField)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim selectedColumnsField As Global.TCAdmin.SDK.Web.UI.HiddenField = __BuildControlHiddenFieldSelectedColumns()
        parser.AddParsedSubObject(selectedColumnsField)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
