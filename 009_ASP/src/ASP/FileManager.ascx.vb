Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    ''' <summary>
    ''' The compiled file manager (~/Interface/Base/UserControls/FileManager/FileManager.ascx), written
    ''' from its markup: the tool bar, the folder tree and the grid of a folder's entries (each row's
    ''' folder link or file name, its action buttons, size and times) with the text editor under it.
    ''' The grid stand-in has no edit mode: the rows' edit templates (rename in place) are not built.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_filemanager_filemanager_ascx
        Inherits Global.Web.Base.FileManager

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/FileManager/FileManager.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Shared Function __BuildAjaxSetting(controlId As String, ParamArray updated As String()) As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = controlId
            For Each id As String In updated
                setting.UpdatedControls.Add(New AjaxUpdatedControl With {.ControlID = id})
            Next
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManagerProxy1() As RadAjaxManagerProxy
            Dim proxy As New RadAjaxManagerProxy()
            Me.RadAjaxManagerProxy1 = proxy
            proxy.ID = "RadAjaxManagerProxy1"
            proxy.AjaxSettings.Add(__BuildAjaxSetting("FolderBrowser", "FolderBrowser", "PanelContents"))
            proxy.AjaxSettings.Add(__BuildAjaxSetting("FolderContents", "FolderBrowser"))
            Return proxy
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = toolBar
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderBrowser() As RadTreeView
            Dim tree As New RadTreeView()
            Me.FolderBrowser = tree
            tree.SkinID = "RadTreeView"
            tree.ApplyStyleSheetSkin(Me.Page)
            tree.ID = "FolderBrowser"
            Return tree
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPaneLeft() As RadPane
            Dim pane As New RadPane()
            Me.RadPaneLeft = pane
            pane.SkinID = "RadPane"
            pane.ApplyStyleSheetSkin(Me.Page)
            pane.ID = "RadPaneLeft"
            pane.Width = New Unit(200.0R, UnitType.Pixel)
            Dim parser As IParserAccessor = pane
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "               "))
            parser.AddParsedSubObject(__BuildControlFolderBrowser())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return pane
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitBar1() As RadSplitBar
            Dim bar As New RadSplitBar()
            Me.RadSplitBar1 = bar
            bar.ApplyStyleSheetSkin(Me.Page)
            bar.ID = "RadSplitBar1"
            bar.CollapseMode = SplitBarCollapseMode.Backward
            Return bar
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildHiddenField(id As String) As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim field As New Global.TCAdmin.SDK.Web.UI.HiddenField()
            field.ID = id
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildBoundColumn(dataField As String) As GridBoundColumn
            Dim column As New GridBoundColumn()
            column.CurrentFilterFunction = GridKnownFunction.NoFilter
            column.DataField = dataField
            column.FilterListOptions = GridFilterListOptions.VaryByDataType
            column.ForceExtractValue = GridForceExtractValues.None
            column.Visible = False
            Return column
        End Function

        ' The Name column: a folder's icon and link (ChangeDir), a file's icon and name.

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderIcon() As Global.TCAdmin.SDK.Web.UI.ImageButton
            Dim button As New Global.TCAdmin.SDK.Web.UI.ImageButton()
            button.SkinID = ""
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "FolderIcon"
            button.CommandName = "ChangeDir"
            button.AvailableInDemoMode = True
            AddHandler button.Click, AddressOf Me.GridImageButtonClick
            AddHandler button.Load, AddressOf Me.GridLinkButtonLoad
            AddHandler button.DataBinding, AddressOf Me.__DataBindingFolderIcon
            Return button
        End Function

        Public Sub __DataBindingFolderIcon(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.ImageButton = CType(sender, Global.TCAdmin.SDK.Web.UI.ImageButton)
            target.TemplateControl = Me
            target.ImageUrl = Convert.ToString(Me.Eval("IconImage"), Globalization.CultureInfo.CurrentCulture)
            target.Visible = CBool(Me.Eval("IsDirectory"))
            target.CommandArgument = Convert.ToString(Me.Eval("FullName"), Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolder() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New Global.TCAdmin.SDK.Web.UI.LinkButton()
            button.SkinID = ""
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "Folder"
            button.CommandName = "ChangeDir"
            button.AvailableInDemoMode = True
            AddHandler button.Click, AddressOf Me.GridLinkButtonClick
            AddHandler button.Load, AddressOf Me.GridLinkButtonLoad
            AddHandler button.DataBinding, AddressOf Me.__DataBindingFolder
            Return button
        End Function

        Public Sub __DataBindingFolder(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
            target.TemplateControl = Me
            target.Text = Convert.ToString(Me.Eval("Name"), Globalization.CultureInfo.CurrentCulture)
            target.Visible = CBool(Me.Eval("IsDirectory"))
            target.CommandArgument = Convert.ToString(Me.Eval("FullName"), Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIcon() As Global.TCAdmin.SDK.Web.UI.Image
            Dim image As New Global.TCAdmin.SDK.Web.UI.Image()
            image.SkinID = ""
            image.ApplyStyleSheetSkin(Me.Page)
            image.ID = "Icon"
            AddHandler image.DataBinding, AddressOf Me.__DataBindingIcon
            Return image
        End Function

        Public Sub __DataBindingIcon(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.Image = CType(sender, Global.TCAdmin.SDK.Web.UI.Image)
            target.TemplateControl = Me
            target.ImageUrl = Convert.ToString(Me.Eval("IconImage"), Globalization.CultureInfo.CurrentCulture)
            target.Visible = Not CBool(Me.Eval("IsDirectory"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            label.SkinID = ""
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "Name"
            AddHandler label.DataBinding, AddressOf Me.__DataBindingName
            Return label
        End Function

        Public Sub __DataBindingName(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            target.TemplateControl = Me
            target.Text = Convert.ToString(Me.Eval("Name"), Globalization.CultureInfo.CurrentCulture)
            target.Visible = Not CBool(Me.Eval("IsDirectory"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlNameTemplate(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <! -- Dir links -->" & vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildControlFolderIcon())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildControlFolder())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <! -- File links -->" & vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildControlIcon())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildControlName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        End Sub

        ' The Actions column: a row's action buttons, each shown or not by ImageButtonActionLoad.

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildActionButton(id As String, skinId As String, commandName As String, toolTip As Func(Of String)) As Global.TCAdmin.SDK.Web.UI.ImageButton
            Dim button As New Global.TCAdmin.SDK.Web.UI.ImageButton()
            button.SkinID = skinId
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = id
            button.CommandName = commandName
            If id = "ImageButtonEdit" Then button.AvailableInDemoMode = True
            AddHandler button.Load, AddressOf Me.ImageButtonActionLoad
            AddHandler button.Click, AddressOf Me.ImageButtonProcessAction
            AddHandler button.DataBinding, Sub(sender, e)
                                               Dim target As Global.TCAdmin.SDK.Web.UI.ImageButton = CType(sender, Global.TCAdmin.SDK.Web.UI.ImageButton)
                                               target.TemplateControl = Me
                                               target.ToolTip = toolTip()
                                           End Sub
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlActionsTemplate(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildActionButton("ImageButtonEdit", "FileManEdit", "EditFile", Function() Me.ToolTip_Edit))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildActionButton("ImageButtonRename", "FileManRename", "Rename", Function() Me.ToolTip_Rename))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildActionButton("ImageButtonDownload", "FileManDownload", "Download", Function() Me.ToolTip_Download))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildActionButton("ImageButtonExtract", "FileManExtract", "Extract", Function() Me.ToolTip_Extract))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildActionButton("ImageButtonFavorite", "FileManFav", "DelFavorite", Function() Me.ToolTip_RemoveFavorite))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            parser.AddParsedSubObject(__BuildActionButton("ImageButtonNotFavorite", "FileManNotFav", "AddFavorite", Function() Me.ToolTip_Favorite))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        &nbsp;" & vbCrLf & "                                    "))
        End Sub

        ' The Size, Created and Modified columns: a label each.

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildValueTemplate(id As String, field As String) As CompiledBindableTemplateBuilder
            Return New CompiledBindableTemplateBuilder(New BuildTemplateMethod(
                Sub(container As Control)
                    Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
                    label.SkinID = ""
                    label.ApplyStyleSheetSkin(Me.Page)
                    label.ID = id
                    AddHandler label.DataBinding, Sub(sender, e)
                                                      Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
                                                      target.TemplateControl = Me
                                                      target.Text = Convert.ToString(Me.Eval(field), Globalization.CultureInfo.CurrentCulture)
                                                  End Sub
                    Dim parser As IParserAccessor = container
                    parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
                    parser.AddParsedSubObject(label)
                    parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
                End Sub), Nothing)
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildTemplateColumn(uniqueName As String, dataField As String, template As ITemplate) As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = template
            column.UniqueName = uniqueName
            column.HeaderText = uniqueName
            column.DataField = dataField
            If dataField Is Nothing Then
                column.AllowFiltering = False
            Else
                column.AutoPostBackOnFilter = True
                column.CurrentFilterFunction = GridKnownFunction.NoFilter
                column.FilterListOptions = GridFilterListOptions.VaryByDataType
                column.ForceExtractValue = GridForceExtractValues.None
            End If
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlColumns(ByVal columns As GridColumnCollection)
            columns.Add(New GridClientSelectColumn())
            columns.Add(__BuildBoundColumn("Name"))
            columns.Add(__BuildBoundColumn("IsDirectory"))
            columns.Add(__BuildBoundColumn("LengthBytes"))
            columns.Add(__BuildTemplateColumn("Name", "Name", New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlNameTemplate), Nothing)))
            columns.Add(__BuildTemplateColumn("Actions", Nothing, New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlActionsTemplate), Nothing)))
            columns.Add(__BuildTemplateColumn("Size", "Length", __BuildValueTemplate("LabelLength", "Length")))
            columns.Add(__BuildTemplateColumn("Created", "CreationTimeUtc", __BuildValueTemplate("LabelCreationTime", "CreationTimeUtc")))
            columns.Add(__BuildTemplateColumn("Modified", "LastWriteTimeUtc", __BuildValueTemplate("LabelLastWriteTime", "LastWriteTimeUtc")))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderContents() As Global.TCAdmin.SDK.Web.UI.RadGrid
            Dim grid As New Global.TCAdmin.SDK.Web.UI.RadGrid()
            Me.FolderContents = grid
            grid.SkinID = "SimpleGrid"
            grid.ApplyStyleSheetSkin(Me.Page)
            grid.ID = "FolderContents"
            grid.AutoGenerateColumns = False
            grid.GridLines = GridLines.None
            grid.AllowMultiRowSelection = True
            grid.EnableLinqExpressions = False
            grid.Width = New Unit(100.0R, UnitType.Percentage)
            grid.Height = New Unit(100.0R, UnitType.Percentage)
            grid.PageSize = 50
            Dim view As GridTableView = grid.MasterTableView
            view.CommandItemDisplay = GridCommandItemDisplay.None
            view.CurrentResetPageIndexAction = GridResetPageIndexAction.SetPageIndexToFirst
            view.DataKeyNames = New String() {"Name"}
            view.AllowPaging = True
            __BuildControlColumns(view.Columns)
            grid.ClientSettings.Selecting.AllowRowSelect = True
            grid.ClientSettings.Selecting.EnableDragToSelectRows = False
            grid.ClientSettings.Scrolling.AllowScroll = True
            grid.ClientSettings.Scrolling.UseStaticHeaders = True
            grid.ClientSettings.ClientEvents.OnGridCreated = ""
            grid.ClientSettings.ClientEvents.OnRowMouseOver = "onRowMouseOverNoPointer"
            grid.ClientSettings.ClientEvents.OnRowMouseOut = "onRowMouseOut"
            Return grid
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxEditor() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxEditor = textBox
            textBox.SkinID = "TextAreaLargeScript"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxEditor"
            textBox.TextMode = TextBoxMode.MultiLine
            textBox.Visible = False
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContents() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContents = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContents"
            panel.Height = New Unit(100.0R, UnitType.Percentage)
            Me.UnSelectableItems = __BuildHiddenField("UnSelectableItems")
            Me.HiddenFieldRename = __BuildHiddenField("HiddenFieldRename")
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(Me.UnSelectableItems)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(Me.HiddenFieldRename)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlFolderContents())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlTextBoxEditor())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPaneRight() As RadPane
            Dim pane As New RadPane()
            Me.RadPaneRight = pane
            pane.SkinID = "RadPane"
            pane.ApplyStyleSheetSkin(Me.Page)
            pane.ID = "RadPaneRight"
            Dim parser As IParserAccessor = pane
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControlPanelContents())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return pane
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitter1() As RadSplitter
            Dim splitter As New RadSplitter()
            Me.RadSplitter1 = splitter
            splitter.SkinID = "RadSplitter"
            splitter.ApplyStyleSheetSkin(Me.Page)
            splitter.ID = "RadSplitter1"
            splitter.BorderSize = 0
            splitter.Orientation = Orientation.Vertical
            splitter.VisibleDuringInit = True
            splitter.PanesBorderSize = 0
            Dim parser As IParserAccessor = splitter
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlRadPaneLeft())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlRadSplitBar1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlRadPaneRight())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return splitter
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlTabToolBar1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""overflow:hidden;"" DontChangeOverFlow=""false"">" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlRadSplitter1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
            Dim block As New RadScriptBlock()
            Me.RadScriptBlock1 = block
            block.ID = "RadScriptBlock1"
            block.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
            Return block
        End Function

        Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Dim id As String = Me.ClientID
            __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "    function ")
            __w.Write(id)
            __w.Write("OnRequestStart(sender, eventArgs) {" & vbCrLf & "        var data = $get(""")
            __w.Write(UnSelectableItems.ClientID)
            __w.Write(""").value.split("":"");" & vbCrLf & "        eventArgs.set_cancel(Array.indexOf(data, eventArgs.get_itemIndexHierarchical())>=0 && eventArgs.get_tableView().get_currentPageIndex()==0);" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function ")
            __w.Write(id)
            __w.Write("OnRowSelected(sender, eventArgs)" & vbCrLf & "    {" & vbCrLf & "        var data = $get(""")
            __w.Write(UnSelectableItems.ClientID)
            __w.Write(""").value.split("":"");" & vbCrLf & "        if ( Array.indexOf(data, eventArgs.get_itemIndexHierarchical())>=0 && eventArgs.get_tableView().get_currentPageIndex()==0 )" & vbCrLf & "        {" & vbCrLf & "            var row = eventArgs.get_gridDataItem().parentNode.rows[eventArgs.get_itemIndexHierarchical()];" & vbCrLf & "            row.className = row.className.replace(""rgSelectedRow"","""");" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & "   " & vbCrLf & "    function ")
            __w.Write(id)
            __w.Write("OnCommand(sender, eventArgs)" & vbCrLf & "    {" & vbCrLf & "        var argument = eventArgs.get_commandArgument();" & vbCrLf & "        var command = eventArgs.get_commandName();" & vbCrLf & "        if(command == """")" & vbCrLf & "        {" & vbCrLf & "            return true;" & vbCrLf & "        }" & vbCrLf & "        switch (command) {" & vbCrLf & "            case ""Rename"":" & vbCrLf & "                {" & vbCrLf & "                    var filename = eventArgs.get_commandArgument();" & vbCrLf & "                    eventArgs.set_cancel(true);" & vbCrLf & "                    TCAdmin.ModalDialog.showPrompt('<span>Rename:</span>', '")
            __w.Write(Message_Rename)
            __w.Write("</span>', ")
            __w.Write(id)
            __w.Write("ProcessActionCallBack, 330, 160, null, """", filename);" & vbCrLf & "                    return false;" & vbCrLf & "                }" & vbCrLf & "                break;" & vbCrLf & "            default:" & vbCrLf & "                return true;" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function ")
            __w.Write(id)
            __w.Write("ProcessActionCallBack(result)" & vbCrLf & "    {" & vbCrLf & "        if (typeof (result) == ""string"" && result != """") {" & vbCrLf & "            $get(""")
            __w.Write(HiddenFieldRename.ClientID)
            __w.Write(""").value = result;" & vbCrLf & "            window.CurrentSelect.Direct = true;" & vbCrLf & "            window.CurrentSelect.click();" & vbCrLf & "        }else{" & vbCrLf & "            window.CurrentSelect.Direct=false;" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function ")
            __w.Write(id)
            __w.Write("ResizeSplitter() {" & vbCrLf & "        var leftpane = $find(""")
            __w.Write(RadPaneLeft.ClientID)
            __w.Write(""");" & vbCrLf & "        TCAdmin.LayoutManager.resizeHeaders(true);" & vbCrLf & "        /*TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter1.ClientID)
            __w.Write("');*/" & vbCrLf & "        TCAdmin.LayoutManager.hidePageLoadingCover();" & vbCrLf & "        Sys.Debug.trace(""OK!"");" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    </script>" & vbCrLf)
        End Sub

        ''' <summary>The control's own script (its code blocks) first, then its children.</summary>
        Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Dim id As String = Me.ClientID
            __w.Write("<script type=""text/javascript"">" & vbCrLf & "    function fileManagerRefresh() {" & vbCrLf & "        var toolbar1 = $find(""")
            __w.Write(TabToolBar1.ToolBar.ClientID)
            __w.Write(""");" & vbCrLf & "        var refresh = toolbar1.findItemByValue(""Refresh"");" & vbCrLf & "        refresh.click();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ")
            __w.Write(id)
            __w.Write("Resize(){" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter1.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function fileManagerPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
            __w.Write(id)
            __w.Write("Resize);" & vbCrLf & "        setInterval('TCAdmin.LayoutManager.resizeHeaders(true);',500);" & vbCrLf & "    }" & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        fileManagerPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
            For Each child As Control In parameterContainer.Controls
                child.RenderControl(__w)
            Next
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_filemanager_filemanager_ascx)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(__BuildControlRadAjaxManagerProxy1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(__BuildControlPanelContainer())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(__BuildControlRadScriptBlock1())
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
