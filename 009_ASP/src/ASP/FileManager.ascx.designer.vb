Option Strict On
Option Explicit On

' Written from the markup (~/Interface/Base/UserControls/FileManager/FileManager.ascx), in the style
' of its neighbours: the first commit holds the markup but not its compiled class.
Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_filemanager_filemanager_ascx
    Inherits Global.Web.Base.FileManager

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/FileManager/FileManager.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAjaxSetting(ByVal controlId As String, ByVal ParamArray updated As String()) As Global.Telerik.Web.UI.AjaxSetting
        Dim __setting As New Global.Telerik.Web.UI.AjaxSetting()
        __setting.AjaxControlID = controlId
        For Each id As String In updated
            __setting.UpdatedControls.Add(New Global.Telerik.Web.UI.AjaxUpdatedControl() With {.ControlID = id})
        Next
        Return __setting
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManagerProxy1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManagerProxy1 = __ctrl
        __ctrl.ID = "RadAjaxManagerProxy1"
        __ctrl.AjaxSettings.Add(Me.__BuildControlAjaxSetting("FolderBrowser", "FolderBrowser", "PanelContents"))
        __ctrl.AjaxSettings.Add(Me.__BuildControlAjaxSetting("FolderContents", "FolderBrowser"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPaneLeft() As Global.Telerik.Web.UI.RadPane
        Dim __ctrl As New Global.Telerik.Web.UI.RadPane()
        Me.RadPaneLeft = __ctrl
        __ctrl.ID = "RadPaneLeft"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SkinID = "RadPane"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        Dim __tree As New Global.Telerik.Web.UI.RadTreeView()
        Me.FolderBrowser = __tree
        __tree.ID = "FolderBrowser"
        __tree.SkinID = "RadTreeView"
        __tree.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__tree)
        Return __ctrl
    End Function

    ''' <summary>The cell of the Name column: a folder's icon and link, or a file's icon and name.</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlNameItemTemplate(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim folderIcon As New Global.TCAdmin.SDK.Web.UI.ImageButton() With {.ID = "FolderIcon", .SkinID = "", .CommandName = "ChangeDir"}
        folderIcon.TemplateControl = Me
        AddHandler folderIcon.DataBinding, AddressOf Me.__DataBindingFolder
        AddHandler folderIcon.Click, AddressOf Me.GridImageButtonClick
        AddHandler folderIcon.Load, AddressOf Me.GridLinkButtonLoad
        __parser.AddParsedSubObject(folderIcon)
        Dim folder As New Global.TCAdmin.SDK.Web.UI.LinkButton() With {.ID = "Folder", .SkinID = "", .CommandName = "ChangeDir", .AvailableInDemoMode = True}
        folder.TemplateControl = Me
        AddHandler folder.DataBinding, AddressOf Me.__DataBindingFolder
        AddHandler folder.Click, AddressOf Me.GridLinkButtonClick
        AddHandler folder.Load, AddressOf Me.GridLinkButtonLoad
        __parser.AddParsedSubObject(folder)
        Dim icon As New Global.TCAdmin.SDK.Web.UI.Image() With {.ID = "Icon", .SkinID = ""}
        icon.TemplateControl = Me
        AddHandler icon.DataBinding, AddressOf Me.__DataBindingFile
        __parser.AddParsedSubObject(icon)
        Dim name As New Global.TCAdmin.SDK.Web.UI.Label() With {.ID = "Name", .SkinID = ""}
        name.TemplateControl = Me
        AddHandler name.DataBinding, AddressOf Me.__DataBindingFile
        __parser.AddParsedSubObject(name)
    End Sub

    ''' <summary>The Name column's cell while a row is renamed: the icon and a box with the name.</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlNameEditItemTemplate(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim folderIcon As New Global.TCAdmin.SDK.Web.UI.ImageButton() With {.ID = "FolderIconEdit", .SkinID = "", .CommandName = "ChangeDir"}
        folderIcon.TemplateControl = Me
        AddHandler folderIcon.DataBinding, AddressOf Me.__DataBindingFolder
        AddHandler folderIcon.Click, AddressOf Me.GridImageButtonClick
        AddHandler folderIcon.Load, AddressOf Me.GridLinkButtonLoad
        __parser.AddParsedSubObject(folderIcon)
        Dim icon As New Global.TCAdmin.SDK.Web.UI.Image() With {.ID = "IconEdit", .SkinID = ""}
        icon.TemplateControl = Me
        AddHandler icon.DataBinding, AddressOf Me.__DataBindingFile
        __parser.AddParsedSubObject(icon)
        Dim editName As New Global.TCAdmin.SDK.Web.UI.TextBox() With {.ID = "EditName", .SkinID = ""}
        editName.TemplateControl = Me
        AddHandler editName.DataBinding, AddressOf Me.__DataBindingEditName
        __parser.AddParsedSubObject(editName)
    End Sub

    ''' <summary>A folder's icon and link: shown for a folder, leading into it.</summary>
    Public Sub __DataBindingFolder(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.WebControl = CType(sender, Global.System.Web.UI.WebControls.WebControl)
        __ctrl.Visible = CBool(Me.Eval("IsDirectory"))
        If TypeOf __ctrl Is Global.System.Web.UI.WebControls.IButtonControl Then CType(__ctrl, Global.System.Web.UI.WebControls.IButtonControl).CommandArgument = Global.System.Convert.ToString(Me.Eval("FullName"), Global.System.Globalization.CultureInfo.CurrentCulture)
        If TypeOf __ctrl Is Global.System.Web.UI.WebControls.Image Then CType(__ctrl, Global.System.Web.UI.WebControls.Image).ImageUrl = Global.System.Convert.ToString(Me.Eval("IconImage"), Global.System.Globalization.CultureInfo.CurrentCulture)
        If TypeOf __ctrl Is Global.System.Web.UI.WebControls.LinkButton Then CType(__ctrl, Global.System.Web.UI.WebControls.LinkButton).Text = Global.System.Convert.ToString(Me.Eval("Name"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>A file's icon and name: shown for a file.</summary>
    Public Sub __DataBindingFile(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.WebControl = CType(sender, Global.System.Web.UI.WebControls.WebControl)
        __ctrl.Visible = Not CBool(Me.Eval("IsDirectory"))
        If TypeOf __ctrl Is Global.System.Web.UI.WebControls.Image Then CType(__ctrl, Global.System.Web.UI.WebControls.Image).ImageUrl = Global.System.Convert.ToString(Me.Eval("IconImage"), Global.System.Globalization.CultureInfo.CurrentCulture)
        If TypeOf __ctrl Is Global.System.Web.UI.WebControls.Label Then CType(__ctrl, Global.System.Web.UI.WebControls.Label).Text = Global.System.Convert.ToString(Me.Eval("Name"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    Public Sub __DataBindingEditName(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        CType(sender, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Value", Global.System.Convert.ToString(Me.Eval("Name"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>The Actions column's cell: edit, rename, download, extract and the favorite buttons.</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlActionsItemTemplate(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        For Each action As String() In New String()() {
                New String() {"ImageButtonEdit", "FileManEdit", "EditFile", ToolTip_Edit}, New String() {"ImageButtonRename", "FileManRename", "Rename", ToolTip_Rename},
                New String() {"ImageButtonDownload", "FileManDownload", "Download", ToolTip_Download}, New String() {"ImageButtonExtract", "FileManExtract", "Extract", ToolTip_Extract},
                New String() {"ImageButtonFavorite", "FileManFav", "DelFavorite", ToolTip_RemoveFavorite}, New String() {"ImageButtonNotFavorite", "FileManNotFav", "AddFavorite", ToolTip_Favorite}}
            Dim button As New Global.TCAdmin.SDK.Web.UI.ImageButton() With {.ID = action(0), .SkinID = action(1), .CommandName = action(2), .ToolTip = action(3)}
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me.Page)
            AddHandler button.Load, AddressOf Me.ImageButtonActionLoad
            AddHandler button.Click, AddressOf Me.ImageButtonProcessAction
            __parser.AddParsedSubObject(button)
        Next
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
    End Sub

    ''' <summary>The Actions column's cell while a row is renamed: Rename and Cancel.</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlActionsEditItemTemplate(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        For Each action As String() In New String()() {
                New String() {"LinkButtonRenameUpdate", "RenameApply", "ImageRenameUpdate", "GridImageUpdate", "LabelStart", "Rename"},
                New String() {"LinkButtonRenameCancel", "RenameCancel", "ImageRenameCancel", "GridImageCancel", "Label1", "Cancel"}}
            Dim link As New Global.TCAdmin.SDK.Web.UI.LinkButton() With {.ID = action(0), .SkinID = "", .CommandName = action(1), .DisableOnSubmit = False}
            link.TemplateControl = Me
            link.Style("text-decoration") = "none"
            AddHandler link.Load, AddressOf Me.GridLinkButtonLoad
            AddHandler link.Click, AddressOf Me.LinkButtonClick
            Dim image As New Global.TCAdmin.SDK.Web.UI.Image() With {.ID = action(2), .SkinID = action(3)}
            image.ApplyStyleSheetSkin(Me.Page)
            link.Controls.Add(image)
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label() With {.ID = action(4), .Text = action(5)}
            label.Attributes("onclick") = "event.cancel=true;event.returnValue=false;event.cancelBubble=true;window.location.href=this.parentNode.getAttribute('href');return false;"
            link.Controls.Add(label)
            __parser.AddParsedSubObject(link)
        Next
    End Sub

    ''' <summary>A column of a label bound to one field of the row (size, created, modified).</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelColumn(ByVal uniqueName As String, ByVal dataField As String, ByVal labelId As String) As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __column As New Global.Telerik.Web.UI.GridTemplateColumn() With {.UniqueName = uniqueName, .HeaderText = uniqueName, .AutoPostBackOnFilter = True,
            .CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.NoFilter, .DataField = dataField,
            .FilterListOptions = Global.Telerik.Web.UI.GridFilterListOptions.VaryByDataType, .ForceExtractValue = Global.Telerik.Web.UI.GridForceExtractValues.None}
        __column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(
            Sub(container As Global.System.Web.UI.Control)
                Dim label As New Global.TCAdmin.SDK.Web.UI.Label() With {.ID = labelId, .SkinID = ""}
                label.TemplateControl = Me
                AddHandler label.DataBinding, Sub(sender As Object, e As Global.System.EventArgs) label.Text = Global.System.Convert.ToString(Me.Eval(dataField), Global.System.Globalization.CultureInfo.CurrentCulture)
                CType(container, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(label)
            End Sub), Nothing)
        Return __column
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlColumns(ByVal __columns As Global.Telerik.Web.UI.GridColumnCollection)
        Dim selectColumn As New Global.Telerik.Web.UI.GridClientSelectColumn()
        selectColumn.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(40.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __columns.Add(selectColumn)
        For Each field As String In New String() {"Name", "IsDirectory", "LengthBytes"}
            __columns.Add(New Global.Telerik.Web.UI.GridBoundColumn() With {.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.NoFilter, .DataField = field,
                .FilterListOptions = Global.Telerik.Web.UI.GridFilterListOptions.VaryByDataType, .ForceExtractValue = Global.Telerik.Web.UI.GridForceExtractValues.None, .Visible = False})
        Next
        Dim nameColumn As New Global.Telerik.Web.UI.GridTemplateColumn() With {.UniqueName = "Name", .HeaderText = "Name", .AutoPostBackOnFilter = True, .DataField = "Name"}
        nameColumn.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlNameItemTemplate), Nothing)
        nameColumn.EditItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlNameEditItemTemplate), Nothing)
        __columns.Add(nameColumn)
        Dim actionsColumn As New Global.Telerik.Web.UI.GridTemplateColumn() With {.UniqueName = "Actions", .HeaderText = "Actions", .AllowFiltering = False}
        actionsColumn.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlActionsItemTemplate), Nothing)
        actionsColumn.EditItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlActionsEditItemTemplate), Nothing)
        __columns.Add(actionsColumn)
        __columns.Add(Me.__BuildControlLabelColumn("Size", "Length", "LabelLength"))
        __columns.Add(Me.__BuildControlLabelColumn("Created", "CreationTimeUtc", "LabelCreationTime"))
        __columns.Add(Me.__BuildControlLabelColumn("Modified", "LastWriteTimeUtc", "LabelLastWriteTime"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFolderContents() As Global.TCAdmin.SDK.Web.UI.RadGrid
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RadGrid()
        Me.FolderContents = __ctrl
        __ctrl.ID = "FolderContents"
        __ctrl.SkinID = "SimpleGrid"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.AutoGenerateColumns = False
        __ctrl.GridLines = Global.System.Web.UI.WebControls.GridLines.None
        __ctrl.AllowMultiRowSelection = True
        __ctrl.EnableLinqExpressions = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Dim view As Global.Telerik.Web.UI.GridTableView = __ctrl.MasterTableView
        view.CommandItemDisplay = Global.Telerik.Web.UI.GridCommandItemDisplay.None
        view.CurrentResetPageIndexAction = Global.Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
        view.DataKeyNames = New String() {"Name"}
        view.AllowPaging = True
        __ctrl.AllowPaging = True
        __ctrl.PageSize = 50
        Me.__BuildControlColumns(view.Columns)
        __ctrl.ClientSettings.Selecting.AllowRowSelect = True
        __ctrl.ClientSettings.Selecting.EnableDragToSelectRows = False
        __ctrl.ClientSettings.Scrolling.AllowScroll = True
        __ctrl.ClientSettings.Scrolling.UseStaticHeaders = True
        __ctrl.ClientSettings.ClientEvents.OnGridCreated = ""
        __ctrl.ClientSettings.ClientEvents.OnRowMouseOver = "onRowMouseOverNoPointer"
        __ctrl.ClientSettings.ClientEvents.OnRowMouseOut = "onRowMouseOut"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPaneRight() As Global.Telerik.Web.UI.RadPane
        Dim __ctrl As New Global.Telerik.Web.UI.RadPane()
        Me.RadPaneRight = __ctrl
        __ctrl.ID = "RadPaneRight"
        __ctrl.SkinID = "RadPane"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Scrolling = Global.Telerik.Web.UI.SplitterPaneScrolling.None
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContents = panel
        panel.ID = "PanelContents"
        panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.UnSelectableItems = New Global.TCAdmin.SDK.Web.UI.HiddenField() With {.ID = "UnSelectableItems"}
        Me.HiddenFieldRename = New Global.TCAdmin.SDK.Web.UI.HiddenField() With {.ID = "HiddenFieldRename"}
        Me.TextBoxEditor = New Global.TCAdmin.SDK.Web.UI.TextBox() With {.ID = "TextBoxEditor", .SkinID = "TextAreaLargeScript", .TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine, .Visible = False}
        Me.TextBoxEditor.ApplyStyleSheetSkin(Me.Page)
        Dim __parser As Global.System.Web.UI.IParserAccessor = panel
        __parser.AddParsedSubObject(Me.UnSelectableItems)
        __parser.AddParsedSubObject(Me.HiddenFieldRename)
        __parser.AddParsedSubObject(Me.__BuildControlFolderContents())
        __parser.AddParsedSubObject(Me.TextBoxEditor)
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(panel)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadSplitter1() As Global.Telerik.Web.UI.RadSplitter
        Dim __ctrl As New Global.Telerik.Web.UI.RadSplitter()
        Me.RadSplitter1 = __ctrl
        __ctrl.ID = "RadSplitter1"
        __ctrl.SkinID = "RadSplitter"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.BorderSize = 0
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        __ctrl.VisibleDuringInit = True
        __ctrl.PanesBorderSize = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControlRadPaneLeft())
        Me.RadSplitBar1 = New Global.Telerik.Web.UI.RadSplitBar() With {.ID = "RadSplitBar1", .CollapseMode = Global.Telerik.Web.UI.SplitBarCollapseMode.Backward}
        __parser.AddParsedSubObject(Me.RadSplitBar1)
        __parser.AddParsedSubObject(Me.__BuildControlRadPaneRight())
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.ID = "PanelContainer"
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.IsHeaderContainer = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        __parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""overflow:hidden;"" DontChangeOverFlow=""false"">" & vbCrLf & "        "))
        __parser.AddParsedSubObject(Me.__BuildControlRadSplitter1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "    function " & Me.ClientID & "OnRequestStart(sender, eventArgs) {" & vbCrLf &
            "        var data = $get(""" & Me.UnSelectableItems.ClientID & """).value.split("":"");" & vbCrLf &
            "        eventArgs.set_cancel(Array.indexOf(data, eventArgs.get_itemIndexHierarchical())>=0 && eventArgs.get_tableView().get_currentPageIndex()==0);" & vbCrLf & "    }" & vbCrLf & vbCrLf &
            "    function " & Me.ClientID & "OnRowSelected(sender, eventArgs)" & vbCrLf & "    {" & vbCrLf &
            "        var data = $get(""" & Me.UnSelectableItems.ClientID & """).value.split("":"");" & vbCrLf &
            "        if ( Array.indexOf(data, eventArgs.get_itemIndexHierarchical())>=0 && eventArgs.get_tableView().get_currentPageIndex()==0 )" & vbCrLf & "        {" & vbCrLf &
            "            var row = eventArgs.get_gridDataItem().parentNode.rows[eventArgs.get_itemIndexHierarchical()];" & vbCrLf &
            "            row.className = row.className.replace(""rgSelectedRow"","""");" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf &
            "    function " & Me.ClientID & "OnCommand(sender, eventArgs)" & vbCrLf & "    {" & vbCrLf &
            "        var argument = eventArgs.get_commandArgument();" & vbCrLf & "        var command = eventArgs.get_commandName();" & vbCrLf &
            "        if(command == """")" & vbCrLf & "        {" & vbCrLf & "            return true;" & vbCrLf & "        }" & vbCrLf &
            "        switch (command) {" & vbCrLf & "            case ""Rename"":" & vbCrLf & "                {" & vbCrLf &
            "                    var filename = eventArgs.get_commandArgument();" & vbCrLf & "                    eventArgs.set_cancel(true);" & vbCrLf &
            "                    TCAdmin.ModalDialog.showPrompt('<span>Rename:</span>', '" & Me.Message_Rename & "</span>', " & Me.ClientID & "ProcessActionCallBack, 330, 160, null, """", filename);" & vbCrLf &
            "                    return false;" & vbCrLf & "                }" & vbCrLf & "                break;" & vbCrLf & "            default:" & vbCrLf & "                return true;" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf &
            "    function " & Me.ClientID & "ProcessActionCallBack(result)" & vbCrLf & "    {" & vbCrLf &
            "        if (typeof (result) == ""string"" && result != """") {" & vbCrLf &
            "            $get(""" & Me.HiddenFieldRename.ClientID & """).value = result;" & vbCrLf &
            "            window.CurrentSelect.Direct = true;" & vbCrLf & "            window.CurrentSelect.click();" & vbCrLf &
            "        }else{" & vbCrLf & "            window.CurrentSelect.Direct=false;" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf &
            "    function " & Me.ClientID & "ResizeSplitter() {" & vbCrLf &
            "        var leftpane = $find(""" & Me.RadPaneLeft.ClientID & """);" & vbCrLf &
            "        TCAdmin.LayoutManager.resizeHeaders(true);" & vbCrLf &
            "        /*TCAdmin.LayoutManager.resizeSplitter('" & Me.RadSplitter1.ClientID & "');*/" & vbCrLf &
            "        TCAdmin.LayoutManager.hidePageLoadingCover();" & vbCrLf & "        Sys.Debug.trace(""OK!"");" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    </script>" & vbCrLf)
    End Sub

    ''' <summary>The script before the control: refresh, resize and the page's start.</summary>
    Private Sub __RenderTree(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write("<script type=""text/javascript"">" & vbCrLf & "    function fileManagerRefresh() {" & vbCrLf &
            "        var toolbar1 = $find(""" & Me.TabToolBar1.ToolBar.ClientID & """);" & vbCrLf &
            "        var refresh = toolbar1.findItemByValue(""Refresh"");" & vbCrLf & "        refresh.click();" & vbCrLf & "    }" & vbCrLf & vbCrLf &
            "    function " & Me.ClientID & "Resize(){" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('" & Me.RadSplitter1.ClientID & "');" & vbCrLf & "    }" & vbCrLf & vbCrLf &
            "    function fileManagerPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf &
            "        TCAdmin.LayoutManager.addHeaderResizeScript(" & Me.ClientID & "Resize);" & vbCrLf &
            "        setInterval('TCAdmin.LayoutManager.resizeHeaders(true);',500);" & vbCrLf & "    }" & vbCrLf &
            "    if(window.FullScreenMode){" & vbCrLf & "        fileManagerPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        For Each child As Global.System.Web.UI.Control In parameterContainer.Controls
            child.RenderControl(__w)
        Next
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_filemanager_filemanager_ascx)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControlRadAjaxManagerProxy1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __parser.AddParsedSubObject(Me.__BuildControlRadScriptBlock1())
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderTree))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
