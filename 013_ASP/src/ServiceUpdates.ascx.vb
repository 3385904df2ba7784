' Builds the whole control tree of a service-updates user control when the framework initializes
' it. The tree is a container panel holding a tab strip with one hidden tab and a tab toolbar,
' then a multipage whose single page view hosts an updates grid, followed by a client script
' block. FrameworkInitialize starts __BuildControlTree, which calls nested builder methods
' depth-first; named builders store their control in an inherited field, apply the theme skin and
' add children in render order through IParserAccessor. Grid rows are filled during data binding:
' template columns create a name label and an install link per row, whose DataBinding handlers
' read the row's Name and UpdateId. Clicks and loads on each install link go to handlers inherited
' from the base class.
Imports System.Globalization
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_serviceupdates_ascx
        Inherits Global.Web.GameHosting.ServiceUpdates1

        ''' <summary>
        ''' Shared across every instance in the application domain; the first constructed instance
        ''' reads the string resource and sets this flag, so later instances skip the read.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the string resource read once in the constructor; FrameworkInitialize hands it to
        ''' SetStringResourcePointer for each instance.
        ''' </summary>
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' The app-relative path is set before any other work so the control can resolve "~"
            ' paths against its own location.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceUpdates.ascx"
            ' The read happens once; every later instance reuses the cached resource instead of
            ' reading it again.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' The cast throws InvalidCastException if profiles are configured with a type that
                ' is not DefaultProfile.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False turns off wiring of event handlers by method name, so each
                ' handler this class needs is attached explicitly with AddHandler in the builders
                ' below.
                Return False
            End Get
        End Property

        Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                ' Shadows the base property so callers get the application object typed as
                ' global_asax; the cast fails if the running application instance is another type.
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabUpdates() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ' Storing the tab in the inherited field gives the base class direct access to it
            ' after the tree is built.
            TabUpdates = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Updates"
            tab.PageViewID = ""
            ' The ID is written through IAttributeAccessor, which stores it as an attribute of the
            ' tab item.
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabUpdates")
            ' The tab is selected but hidden, so the strip renders no visible tab while still
            ' treating index 0 as current.
            tab.Selected = True
            tab.Visible = False
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = __BuildControlTabUpdates()
            __ctrl.Add(tab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripUpdates() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStripUpdates = tabStrip
            ' SkinID must be set before ApplyStyleSheetSkin, because the skin is looked up by that
            ' ID; properties assigned after the skin is applied override it.
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripUpdates"
            ' With an empty MultiPageID the strip is not tied to the multipage by ID; both simply
            ' select index 0 on their own.
            tabStrip.MultiPageID = ""
            tabStrip.SelectedIndex = 0
            __BuildControl__control2(tabStrip.Tabs)
            Return tabStrip
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = toolBar
            ' A nested user control must be initialized against the page before it is added to the
            ' tree, so its own control tree is ready.
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            ' Turning off case sensitivity here makes the grid's column filters match text
            ' regardless of case.
            __ctrl.CaseSensitive = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As TCAdmin.SDK.Web.UI.Label
            Dim label As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelName"
            ' This handler is attached explicitly because name-based event wiring is off.
            AddHandler label.DataBinding, AddressOf Me.__DataBinding__control9
            Return label
        End Function

        Public Sub __DataBinding__control9(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Container = CType(label.BindingContainer, Telerik.Web.UI.GridItem)
            ' Eval resolves against the data item currently being bound, which is the grid row; a
            ' Nothing or DBNull Name becomes an empty string through Convert.ToString.
            label.Text = Convert.ToString(Me.Eval("Name"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
            ' Setting TemplateControl lets the panel resolve skins and paths through this user
            ' control even though it lives inside a grid template.
            panel.TemplateControl = Me
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelName"
            Dim label As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor
            ' Both dimensions are 100 percent, so the panel fills the grid cell that holds it.
            panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            parser = panel
            ' Whitespace literals are added around each child so the rendered HTML keeps the same
            ' spacing and ordering as the declared layout.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            label = __BuildControl__control9()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Control)
            Dim panel As TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            panel = __BuildControl__control8()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            ' Passing Nothing as the extract method means the template supports one-way Eval
            ' binding only; no values are pulled back out of it.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control7), Nothing)
            column.HeaderText = "Name"
            column.UniqueName = "Name"
            ' The template shows a label, yet DataField and SortExpression set to Name still let
            ' the grid sort and filter this column on the Name field.
            column.DataField = "Name"
            ' AutoPostBackOnFilter posts back as soon as the filter text changes, and
            ' VaryByDataType picks the filter functions from the field's data type.
            column.AutoPostBackOnFilter = True
            column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
            column.SortExpression = "Name"
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.GridBoundColumn
            ' A bound column renders the Comments field as plain cell text without a template.
            Dim column As Telerik.Web.UI.GridBoundColumn = New Telerik.Web.UI.GridBoundColumn()
            column.HeaderText = "Comments"
            column.UniqueName = "Comments"
            column.DataField = "Comments"
            column.AutoPostBackOnFilter = True
            column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
            column.SortExpression = "Comments"
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As TCAdmin.SDK.Web.UI.Label
            Dim label As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            label.TemplateControl = Me
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelStatus"
            ' This label gets no DataBinding handler and no text from this class, so its content
            ' is left to whatever code sets it after the row is created.
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Control)
            Dim label As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = __ctrl
            ' The NoWrap div wraps the status label so the cell text stays on one line.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div class=""NoWrap"">"))
            label = __BuildControl__control13()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control12), Nothing)
            column.HeaderText = "Status"
            column.UniqueName = "Status"
            ' Filtering is turned off because this column has no DataField to filter on.
            column.AllowFiltering = False
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonInstall"
            button.CommandName = "Install"
            ' The install link gets UpdateId as its CommandArgument during binding, so the click
            ' handler can tell which update was chosen.
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control16
            ' Removing each handler before adding it keeps exactly one subscription per event,
            ' even if the builder were run again on the same button.
            RemoveHandler button.Click, AddressOf Me.LinkButton_Click
            AddHandler button.Click, AddressOf Me.LinkButton_Click
            RemoveHandler button.Load, AddressOf Me.LinkButton_Load
            AddHandler button.Load, AddressOf Me.LinkButton_Load
            Return button
        End Function

        Public Sub __DataBinding__control16(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
            Container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
            ' Each row's CommandArgument carries that row's UpdateId; a missing value gives an
            ' empty argument, which the click handler receives alongside the Install command name.
            button.CommandArgument = Convert.ToString(Me.Eval("UpdateId"), CultureInfo.CurrentCulture)
            ' The caption comes from the inherited Button_Install member and is the same for every
            ' row.
            button.Text = Convert.ToString(Button_Install, CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Control)
            Dim button As TCAdmin.SDK.Web.UI.LinkButton
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div class=""NoWrap"">"))
            button = __BuildControl__control16()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control15), Nothing)
            column.HeaderText = "Action"
            column.UniqueName = "Action"
            column.AllowFiltering = False
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim nameColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control6()
            __ctrl.Add(nameColumn)
            Dim commentsColumn As Telerik.Web.UI.GridBoundColumn = __BuildControl__control10()
            __ctrl.Add(commentsColumn)
            Dim statusColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control11()
            __ctrl.Add(statusColumn)
            Dim actionColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control14()
            __ctrl.Add(actionColumn)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.CommandItemDisplay = Telerik.Web.UI.GridCommandItemDisplay.None
            ' Any change that resets paging sends the grid back to its first page.
            __ctrl.CurrentResetPageIndexAction = Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
            ' VB array bounds are upper bounds, so New String(0) {} holds one element, index 0,
            ' which is filled with Name.
            Dim keyNames As String() = New String(0) {}
            keyNames(0) = "Name"
            ' Name becomes the row key, so rows sharing a name would also share a key value.
            __ctrl.DataKeyNames = keyNames
            __BuildControl__control5(__ctrl.Columns)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.GridScrolling)
            __ctrl.AllowScroll = True
            ' Static headers keep the column headers fixed while the grid body scrolls.
            __ctrl.UseStaticHeaders = True
            __ctrl.SaveScrollPosition = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
            ' The grid calls the GridCreated function defined in the script block below once on
            ' the client, so the two names must stay identical.
            __ctrl.OnGridCreated = "GridCreated"
            __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
            __ctrl.OnRowMouseOut = "onRowMouseOut"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __BuildControl__control18(__ctrl.Scrolling)
            __BuildControl__control19(__ctrl.ClientEvents)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridUpdates() As TCAdmin.SDK.Web.UI.RadGrid
            Dim grid As TCAdmin.SDK.Web.UI.RadGrid = New TCAdmin.SDK.Web.UI.RadGrid()
            GridUpdates = grid
            ' SkinID is set before ApplyStyleSheetSkin so the SimpleGrid skin is the one applied;
            ' the explicit settings that follow override it.
            grid.SkinID = "SimpleGrid"
            grid.ApplyStyleSheetSkin(Me.Page)
            grid.ID = "GridUpdates"
            ' Columns are declared explicitly, so fields of the data source that are not listed
            ' are never shown.
            grid.AutoGenerateColumns = False
            grid.GridLines = System.Web.UI.WebControls.GridLines.None
            grid.EnableLinqExpressions = False
            grid.AllowFilteringByColumn = True
            grid.AllowSorting = True
            __BuildControl__control3(grid.GroupingSettings)
            ' Columns and keys are configured on MasterTableView, the grid's top-level table.
            __BuildControl__control4(grid.MasterTableView)
            __BuildControl__control17(grid.ClientSettings)
            Return grid
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewUpdates() As Telerik.Web.UI.RadPageView
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            PageViewUpdates = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewUpdates"
            pageView.Selected = True
            ' Hiding overflow on the page view, and turning off scroll bars on the multipage
            ' below, leaves scrolling to the grid's own scroll area.
            CType(pageView, IAttributeAccessor).SetAttribute("Style", "overflow:hidden;")
            Dim grid As TCAdmin.SDK.Web.UI.RadGrid
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            ' The grid is built inside the page-view builder, so the inherited GridUpdates field
            ' is set when the page view is created.
            grid = __BuildControlGridUpdates()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return pageView
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageUpdates() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            RadMultiPageUpdates = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageUpdates"
            ' The multipage holds a single page view, so index 0 is the only valid selection.
            multiPage.SelectedIndex = 0
            multiPage.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Hidden
            Dim pageView As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            pageView = __BuildControlPageViewUpdates()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return multiPage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            ' The panel is marked as a header container; the layout script below resizes the grid
            ' relative to the header area.
            panel.IsHeaderContainer = True
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            ' Children are added in render order: tab strip and toolbar inside the first div, then
            ' the multipage with the grid inside the second.
            tabStrip = __BuildControlRadTabStripUpdates()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPageUpdates()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
            Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = New Telerik.Web.UI.RadScriptBlock()
            RadScriptBlock1 = scriptBlock
            scriptBlock.ID = "RadScriptBlock1"
            Dim parser As IParserAccessor = scriptBlock
            ' GridCreated registers a resize expression that names the grid by its client ID, so
            ' the grid is resized to its maximum height whenever the layout manager reruns its
            ' header resize scripts.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function GridCreated(sender, args) {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(""resizeGridToMaxHeight('"" + sender.get_id() + ""')"");" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf))
            Return scriptBlock
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serviceupdates_ascx)
            Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptBlock = __BuildControlRadScriptBlock1()
            parser.AddParsedSubObject(scriptBlock)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base call comes first, then the string resource pointer is set, and only then is
            ' the tree built, so every child exists before the control's Init runs.
            MyBase.FrameworkInitialize()
            ' Offset 0 points the control at the start of the shared resource read in the
            ' constructor.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
