Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_serviceconfigfiles_ascx
        Inherits Global.Web.GameHosting.ServiceConfigFiles1

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceConfigFiles.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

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

        Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabConfigFiles() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            TabConfigFiles = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Configuration Files"
            ctrl.PageViewID = ""
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabConfigFiles")
            ctrl.Selected = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = Me.__BuildControlTabConfigFiles()
            __ctrl.Add(tab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripConfigFilesLines() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            RadTabStripConfigFilesLines = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripConfigFilesLines"
            ctrl.MultiPageID = ""
            ctrl.SelectedIndex = 0
            Me.__BuildControl__control2(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = CType(ctrl, Global.Web.Base.TabToolBar)
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As TCAdmin.SDK.Web.UI.Image
            Dim ctrl As New TCAdmin.SDK.Web.UI.Image()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "FileManFav"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Favorite"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control7
            Return ctrl
        End Function

        Public Sub __DataBinding__control7(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim ctrl As TCAdmin.SDK.Web.UI.Image = CType(sender, TCAdmin.SDK.Web.UI.Image)
            container = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
            ctrl.Visible = CInt(Me.Eval("FileId")) < 0
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As TCAdmin.SDK.Web.UI.Image
            Dim ctrl As New TCAdmin.SDK.Web.UI.Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Icon"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control8
            Return ctrl
        End Function

        Public Sub __DataBinding__control8(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim ctrl As TCAdmin.SDK.Web.UI.Image = CType(sender, TCAdmin.SDK.Web.UI.Image)
            container = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
            ctrl.ImageUrl = System.Convert.ToString(Me.Eval("IconImage"), System.Globalization.CultureInfo.CurrentCulture)
            ctrl.Visible = CInt(Me.Eval("FileId")) >= 0
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Name"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control9
            Return ctrl
        End Function

        Public Sub __DataBinding__control9(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            container = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
            ctrl.Text = System.Convert.ToString(Me.Eval("DisplayName"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.Control)
            Dim favoriteImage, iconImage As TCAdmin.SDK.Web.UI.Image
            Dim nameLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                               <! -- File links -->" & vbCrLf & "                               "))
            favoriteImage = Me.__BuildControl__control7()
            parser.AddParsedSubObject(favoriteImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            iconImage = Me.__BuildControl__control8()
            parser.AddParsedSubObject(iconImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            nameLabel = Me.__BuildControl__control9()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control6), Nothing)
            column.HeaderText = "Name"
            column.UniqueName = "Name"
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.GridBoundColumn
            Dim column As New Telerik.Web.UI.GridBoundColumn()
            column.HeaderText = "Description"
            column.UniqueName = "Description"
            column.DataField = "Description"
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctrl As New TCAdmin.SDK.Web.UI.LinkButton()
            ctrl.SkinID = "LinkButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LinkButtonTextEditor"
            ctrl.CommandName = "TextEditor"
            ctrl.AvailableInDemoMode = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control14
            RemoveHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
            AddHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
            RemoveHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
            AddHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
            Return ctrl
        End Function

        Public Sub __DataBinding__control14(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim ctrl As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
            container = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
            ctrl.CommandArgument = System.Convert.ToString(Me.Eval("FileId"), System.Globalization.CultureInfo.CurrentCulture)
            ctrl.Text = System.Convert.ToString(Button_TextEditor, System.Globalization.CultureInfo.CurrentCulture)
            ctrl.Visible = CBool(Me.Eval("ShowTextEditor"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float:left;padding-right:5px;")
            ctrl.ID = "DivTextPadding"
            Dim linkButton As TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControl__control14()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(linkButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control13
            Return ctrl
        End Function

        Public Sub __DataBinding__control13(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
            container = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
            ctrl.Visible = CBool(Me.Eval("ShowTextEditor"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctrl As New TCAdmin.SDK.Web.UI.LinkButton()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "LinkButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LinkButtonConfigEditor"
            ctrl.CommandName = "ConfigEditor"
            ctrl.AvailableInDemoMode = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control15
            RemoveHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
            AddHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
            RemoveHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
            AddHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
            Return ctrl
        End Function

        Public Sub __DataBinding__control15(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim ctrl As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
            container = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
            ctrl.CommandArgument = System.Convert.ToString(Me.Eval("FileId"), System.Globalization.CultureInfo.CurrentCulture)
            ctrl.Text = System.Convert.ToString(Button_ConfigEditor, System.Globalization.CultureInfo.CurrentCulture)
            ctrl.Visible = CBool(Me.Eval("ShowConfigEditor"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.Control)
            Dim textPaddingDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim configEditorButton As TCAdmin.SDK.Web.UI.LinkButton
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            textPaddingDiv = Me.__BuildControl__control13()
            parser.AddParsedSubObject(textPaddingDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <span style=""float:left;"">"))
            configEditorButton = Me.__BuildControl__control15()
            parser.AddParsedSubObject(configEditorButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</span>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control12), Nothing)
            column.HeaderText = "Actions"
            column.UniqueName = "Actions"
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.GridBoundColumn
            Dim column As New Telerik.Web.UI.GridBoundColumn()
            column.HeaderText = ""
            column.UniqueName = "GroupName"
            column.DataField = "GroupName"
            column.Visible = False
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim nameColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control5()
            __ctrl.Add(nameColumn)
            Dim descriptionColumn As Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control10()
            __ctrl.Add(descriptionColumn)
            Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control11()
            __ctrl.Add(actionsColumn)
            Dim groupNameColumn As Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control16()
            __ctrl.Add(groupNameColumn)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.CommandItemDisplay = Telerik.Web.UI.GridCommandItemDisplay.None
            __ctrl.CurrentResetPageIndexAction = Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
            Dim tableView As Telerik.Web.UI.GridTableView = __ctrl
            Dim keyNames(0) As String
            keyNames(0) = "Name"
            tableView.DataKeyNames = keyNames
            Me.__BuildControl__control4(__ctrl.Columns)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.GridScrolling)
            __ctrl.AllowScroll = True
            __ctrl.UseStaticHeaders = True
            __ctrl.SaveScrollPosition = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
            __ctrl.OnGridCreated = "GridCreated"
            __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
            __ctrl.OnRowMouseOut = "onRowMouseOut"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            Me.__BuildControl__control18(__ctrl.Scrolling)
            Me.__BuildControl__control19(__ctrl.ClientEvents)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridConfigFiles() As TCAdmin.SDK.Web.UI.RadGrid
            Dim ctrl As New TCAdmin.SDK.Web.UI.RadGrid()
            GridConfigFiles = ctrl
            ctrl.SkinID = "SimpleGrid"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "GridConfigFiles"
            ctrl.AutoGenerateColumns = False
            ctrl.GridLines = System.Web.UI.WebControls.GridLines.None
            ctrl.EnableLinqExpressions = False
            Dim grid As TCAdmin.SDK.Web.UI.RadGrid = ctrl
            Dim height As New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            grid.Height = height
            Me.__BuildControl__control3(ctrl.MasterTableView)
            Me.__BuildControl__control17(ctrl.ClientSettings)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewConfigFiles() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            PageViewConfigFiles = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewConfigFiles"
            ctrl.Selected = True
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "overflow:hidden;")
            Dim grid As TCAdmin.SDK.Web.UI.RadGrid
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            grid = Me.__BuildControlGridConfigFiles()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxEditor() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxEditor = ctrl
            ctrl.SkinID = "TextAreaLargeScript"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxEditor"
            ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTextEditor() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            PageViewTextEditor = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewTextEditor"
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            textBox = Me.__BuildControlTextBoxEditor()
            parser.AddParsedSubObject(textBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFormViewer1() As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim ctrl As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
            FormViewer1 = CType(ctrl, Global.Web.Base.FormViewer)
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "FormViewer1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewConfigEditor() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            PageViewConfigEditor = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewConfigEditor"
            Dim formViewer As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            formViewer = Me.__BuildControlFormViewer1()
            parser.AddParsedSubObject(formViewer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageConfigFiles() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            RadMultiPageConfigFiles = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageConfigFiles"
            ctrl.SelectedIndex = 0
            ctrl.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Both Or Telerik.Web.UI.MultiPageScrollBars.Vertical
            Dim configFilesView, textEditorView, configEditorView As Telerik.Web.UI.RadPageView
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            configFilesView = Me.__BuildControlPageViewConfigFiles()
            parser.AddParsedSubObject(configFilesView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            textEditorView = Me.__BuildControlPageViewTextEditor()
            parser.AddParsedSubObject(textEditorView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            configEditorView = Me.__BuildControlPageViewConfigEditor()
            parser.AddParsedSubObject(configEditorView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            tabStrip = Me.__BuildControlRadTabStripConfigFilesLines()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            toolBar = Me.__BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "    "))
            multiPage = Me.__BuildControlRadMultiPageConfigFiles()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
            Dim ctrl As New Telerik.Web.UI.RadScriptBlock()
            RadScriptBlock1 = ctrl
            ctrl.ID = "RadScriptBlock1"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function GridCreated(sender, args) {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(""resizeGridToMaxHeight('"" + sender.get_id() + ""')"");" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serviceconfigfiles_ascx)
            Dim panel As TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            scriptBlock = Me.__BuildControlRadScriptBlock1()
            parser.AddParsedSubObject(scriptBlock)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
