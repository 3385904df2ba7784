' Builds the control tree for a mods list belonging to a game-hosting service. The tree is a panel
' holding a hidden single-tab strip, a tab toolbar and a one-page multipage whose only view
' contains a filterable, sortable grid, followed by a client script block. FrameworkInitialize
' drives everything: it runs the base setup, registers the shared string resource, then calls
' __BuildControlTree, which nests the builders from the panel down to each cell's template
' controls. Each grid row is bound through Eval against its data item, giving a name with
' comments, homepage and help links, a status label, and Install/Uninstall link buttons that carry
' the ModId and share one click handler. Every builder stores its named control in the inherited
' field before configuring it, and the grid's GridCreated client event depends on the script
' emitted at the end.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports System.Web
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_servicemods_ascx
    Inherits Global.Web.GameHosting.ServiceMods1

    ''' <summary>
    ''' Shared by every instance in the AppDomain: the first instance constructed reads the string
    ''' resource and sets this flag, and later instances reuse __stringResource without reading it
    ''' again.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' Set first so that paths, themes and resources resolve against this control's own .ascx
        ' location instead of the hosting page's.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceMods.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' The cast assumes the configured profile is a DefaultProfile; any other profile type makes
    ''' CType throw InvalidCastException when the property is read.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off name-based wiring of Page_Load-style methods, so each handler this
    ''' control uses is attached explicitly with AddHandler in the builders below.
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
    Private Function __BuildControlTabMods() As Telerik.Web.UI.RadTab
        Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ' Assigned before configuration so the inherited TabMods field refers to this exact tab
        ' instance.
        TabMods = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Mods"
        ' The empty PageViewID here and the empty MultiPageID on the strip leave the tab unlinked
        ' from the multipage, so the single page view is shown by its own Selected and
        ' SelectedIndex settings rather than by tab clicks.
        tab.PageViewID = ""
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabMods")
        tab.Selected = True
        ' The tab starts selected but hidden, so the strip shows no visible tab unless Visible is
        ' later set to True.
        tab.Visible = False
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab = __BuildControlTabMods()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripMods() As Telerik.Web.UI.RadTabStrip
        Dim tabStrip As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        RadTabStripMods = tabStrip
        ' SkinID is set before ApplyStyleSheetSkin because the skin is chosen by SkinID during
        ' that call; the same order appears in every builder that names a skin.
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripMods"
        tabStrip.MultiPageID = ""
        tabStrip.SelectedIndex = 0
        __BuildControl__control2(tabStrip.Tabs)
        Return tabStrip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = toolBar
        ' InitializeAsUserControl attaches the nested toolbar to this page so that it builds its
        ' own children before it is added to the panel.
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        ' Column filters compare without case, so a filter of "abc" matches a mod named "ABC".
        __ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As TCAdmin.SDK.Web.UI.Label
        Dim label As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        ' Associates the label with this control, which owns the Eval call made in its DataBinding
        ' handler.
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelName"
        label.CssClass = "Label LabelBold"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control8
        Return label
    End Function

    ''' <summary>
    ''' Runs while a grid row's template is data-bound; Me.Eval reads Name from that row's current
    ''' data item, and Convert.ToString turns Nothing or DBNull into an empty string.
    ''' </summary>
    Public Sub __DataBinding__control8(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim label As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
        container = CType(label.BindingContainer, Telerik.Web.UI.GridItem)
        label.Text = Convert.ToString(Me.Eval("Name"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As TCAdmin.SDK.Web.UI.Label
        Dim label As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelComments"
        ' With HtmlEncode off, Comments is written as-is, so HTML inside a mod's comments renders
        ' as markup instead of escaped text.
        label.HtmlEncode = False
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control9
        Return label
    End Function

    Public Sub __DataBinding__control9(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim label As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
        container = CType(label.BindingContainer, Telerik.Web.UI.GridItem)
        label.Text = Convert.ToString(Me.Eval("Comments"), System.Globalization.CultureInfo.CurrentCulture)
        ' Comments are hidden when the mobile theme is active, leaving only the bold name in the
        ' cell.
        label.Visible = Not TCAdmin.SDK.Web.Theme.IsMobile()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.Control)
        Dim labelName As TCAdmin.SDK.Web.UI.Label
        Dim labelComments As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The name sits in a NoWrap div, so long names stay on one line while the comments below
        ' may wrap.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <div class=""NoWrap"">"))
        labelName = __BuildControl__control8()
        parser.AddParsedSubObject(labelName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                    "))
        labelComments = __BuildControl__control9()
        parser.AddParsedSubObject(labelComments)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("    " & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' The grid calls __BuildControl__control7 to fill each row's cell; passing Nothing as the
        ' extract-values method makes the template one-way, so no values are read back from the
        ' cell.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control7), Nothing)
        column.HeaderText = "Name"
        ' DataField, SortExpression and UniqueName all use "Name", so filtering and sorting act on
        ' the Name field even though the cell shows template content.
        column.DataField = "Name"
        column.UniqueName = "Name"
        ' AutoPostBackOnFilter posts back as soon as a filter value is entered, and VaryByDataType
        ' offers filter functions suited to the field's type.
        column.AutoPostBackOnFilter = True
        column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
        column.SortExpression = "Name"
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As TCAdmin.SDK.Web.UI.HyperLink
        Dim link As TCAdmin.SDK.Web.UI.HyperLink = New TCAdmin.SDK.Web.UI.HyperLink()
        link.TemplateControl = Me
        link.SkinID = "HyperLink"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkHomePageUrl"
        ' Target _blank opens the link in a new browser window or tab, so the panel stays in
        ' place.
        link.Target = "_blank"
        AddHandler link.DataBinding, AddressOf Me.__DataBinding__control12
        Return link
    End Function

    ''' <summary>
    ''' Text and NavigateUrl get the same value, so the link shows the raw URL; an empty HomePageUrl
    ''' yields an empty link.
    ''' </summary>
    Public Sub __DataBinding__control12(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim link As TCAdmin.SDK.Web.UI.HyperLink = CType(sender, TCAdmin.SDK.Web.UI.HyperLink)
        container = CType(link.BindingContainer, Telerik.Web.UI.GridItem)
        link.Text = Convert.ToString(Me.Eval("HomePageUrl"), System.Globalization.CultureInfo.CurrentCulture)
        link.NavigateUrl = Convert.ToString(Me.Eval("HomePageUrl"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As System.Web.UI.Control)
        Dim link As TCAdmin.SDK.Web.UI.HyperLink
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        link = __BuildControl__control12()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Same template pattern as the Name column: the cell is built by
        ' __BuildControl__control11, and filtering and sorting use HomePageUrl.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control11), Nothing)
        column.HeaderText = "Homepage"
        column.DataField = "HomePageUrl"
        column.UniqueName = "HomePageUrl"
        column.AutoPostBackOnFilter = True
        column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
        column.SortExpression = "HomePageUrl"
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As TCAdmin.SDK.Web.UI.HyperLink
        Dim link As TCAdmin.SDK.Web.UI.HyperLink = New TCAdmin.SDK.Web.UI.HyperLink()
        link.TemplateControl = Me
        link.SkinID = "HyperLink"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkHelpUrl"
        link.Target = "_blank"
        AddHandler link.DataBinding, AddressOf Me.__DataBinding__control15
        Return link
    End Function

    ''' <summary>
    ''' Mirrors the homepage binding but reads HelpUrl; only the Text assignment passes the value
    ''' through CStr first.
    ''' </summary>
    Public Sub __DataBinding__control15(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim link As TCAdmin.SDK.Web.UI.HyperLink = CType(sender, TCAdmin.SDK.Web.UI.HyperLink)
        container = CType(link.BindingContainer, Telerik.Web.UI.GridItem)
        link.Text = Convert.ToString(CStr(Me.Eval("HelpUrl")), System.Globalization.CultureInfo.CurrentCulture)
        link.NavigateUrl = Convert.ToString(Me.Eval("HelpUrl"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As System.Web.UI.Control)
        Dim link As TCAdmin.SDK.Web.UI.HyperLink
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        link = __BuildControl__control15()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Help column cells are built by __BuildControl__control14, and their filter and sort use
        ' HelpUrl.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control14), Nothing)
        column.HeaderText = "Help"
        column.DataField = "HelpUrl"
        column.UniqueName = "HelpUrl"
        column.AutoPostBackOnFilter = True
        column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
        column.SortExpression = "HelpUrl"
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As TCAdmin.SDK.Web.UI.Label
        ' This label has no DataBinding handler and no SkinID, so binding leaves it blank;
        ' anything it shows must be assigned to the control with ID LabelStatus.
        Dim label As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelStatus"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As System.Web.UI.Control)
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""NoWrap"">"))
        label = __BuildControl__control18()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control17), Nothing)
        column.HeaderText = "Status"
        column.UniqueName = "Status"
        ' Status has no DataField or SortExpression, and filtering is off, so this column only
        ' displays what its label holds.
        column.AllowFiltering = False
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As TCAdmin.SDK.Web.UI.LinkButton
        Dim button As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
        button.TemplateControl = Me
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonInstall"
        ' CommandName is what lets the shared LinkButton_Click tell Install from Uninstall, since
        ' both buttons use the same handler.
        button.CommandName = "Install"
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control21
        ' Removing before adding keeps the handler attached exactly once; on a freshly created
        ' button the removal has no effect.
        RemoveHandler button.Click, AddressOf Me.LinkButton_Click
        AddHandler button.Click, AddressOf Me.LinkButton_Click
        RemoveHandler button.Load, AddressOf Me.LinkButton_Load
        ' Both buttons also share LinkButton_Load, which runs for each row's button as the row
        ' loads.
        AddHandler button.Load, AddressOf Me.LinkButton_Load
        Return button
    End Function

    Public Sub __DataBinding__control21(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
        container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
        ' CommandArgument carries the row's ModId as text, for example ModId 42 becomes "42", so
        ' the click handler knows which mod the row belongs to.
        button.CommandArgument = Convert.ToString(Me.Eval("ModId"), System.Globalization.CultureInfo.CurrentCulture)
        ' Button_Install supplies the caption, so the label can change without touching this
        ' template.
        button.Text = Convert.ToString(Button_Install, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As TCAdmin.SDK.Web.UI.LinkButton
        Dim button As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
        button.TemplateControl = Me
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonUninstall"
        ' Same wiring as the Install button; only CommandName and the caption differ.
        button.CommandName = "Uninstall"
        AddHandler button.DataBinding, AddressOf Me.__DataBinding__control22
        RemoveHandler button.Click, AddressOf Me.LinkButton_Click
        AddHandler button.Click, AddressOf Me.LinkButton_Click
        RemoveHandler button.Load, AddressOf Me.LinkButton_Load
        AddHandler button.Load, AddressOf Me.LinkButton_Load
        Return button
    End Function

    Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
        container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
        ' Uses the same ModId as the Install button in this row, so the two buttons differ only by
        ' CommandName.
        button.CommandArgument = Convert.ToString(Me.Eval("ModId"), System.Globalization.CultureInfo.CurrentCulture)
        button.Text = Convert.ToString(Button_Uninstall, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As System.Web.UI.Control)
        Dim buttonInstall As TCAdmin.SDK.Web.UI.LinkButton
        Dim buttonUninstall As TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Both buttons are added to the same NoWrap div, so every row's Action cell holds an
        ' Install button and an Uninstall button side by side.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""NoWrap"">"))
        buttonInstall = __BuildControl__control21()
        parser.AddParsedSubObject(buttonInstall)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        buttonUninstall = __BuildControl__control22()
        parser.AddParsedSubObject(buttonUninstall)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control20), Nothing)
        column.HeaderText = "Action"
        column.UniqueName = "Action"
        ' Action has no DataField or sort expression, and filtering is off, because it holds only
        ' commands.
        column.AllowFiltering = False
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        ' Columns appear in the order they are added: Name, Homepage, Help, Status, Action.
        Dim nameColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control6()
        __ctrl.Add(nameColumn)
        Dim homePageColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control10()
        __ctrl.Add(homePageColumn)
        Dim helpColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control13()
        __ctrl.Add(helpColumn)
        Dim statusColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control16()
        __ctrl.Add(statusColumn)
        Dim actionColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control19()
        __ctrl.Add(actionColumn)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        ' CommandItemDisplay None hides the grid's command row, so there is no add or refresh bar
        ' above the rows.
        __ctrl.CommandItemDisplay = Telerik.Web.UI.GridCommandItemDisplay.None
        __ctrl.CurrentResetPageIndexAction = Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
        Dim tableView As Telerik.Web.UI.GridTableView = __ctrl
        ' New String(0) declares an upper bound of 0, giving exactly one key, Name; rows are keyed
        ' by mod name, so two mods with the same name share a key value.
        Dim keyNames As String() = New String(0) {}
        keyNames(0) = "Name"
        tableView.DataKeyNames = keyNames
        __BuildControl__control5(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.GridScrolling)
        ' The grid scrolls inside its own area with fixed headers and restores its scroll position
        ' after postbacks such as an Install click.
        __ctrl.AllowScroll = True
        __ctrl.UseStaticHeaders = True
        __ctrl.SaveScrollPosition = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
        ' "GridCreated" must match the function written by RadScriptBlock1; renaming either one
        ' breaks the link between them.
        __ctrl.OnGridCreated = "GridCreated"
        ' The row hover handlers are referenced by name only, so functions with these names must
        ' exist on the client page.
        __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
        __ctrl.OnRowMouseOut = "onRowMouseOut"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __BuildControl__control24(__ctrl.Scrolling)
        __BuildControl__control25(__ctrl.ClientEvents)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridMods() As TCAdmin.SDK.Web.UI.RadGrid
        Dim grid As TCAdmin.SDK.Web.UI.RadGrid = New TCAdmin.SDK.Web.UI.RadGrid()
        GridMods = grid
        grid.SkinID = "SimpleGrid"
        grid.ApplyStyleSheetSkin(Me.Page)
        grid.ID = "GridMods"
        ' With AutoGenerateColumns off, only the five template columns built above are shown,
        ' whatever fields the data source has.
        grid.AutoGenerateColumns = False
        grid.GridLines = System.Web.UI.WebControls.GridLines.None
        grid.EnableLinqExpressions = False
        grid.AllowFilteringByColumn = True
        grid.AllowSorting = True
        ' Grouping settings are applied before the table view so that case-insensitive filtering
        ' is in effect once the columns exist.
        __BuildControl__control3(grid.GroupingSettings)
        __BuildControl__control4(grid.MasterTableView)
        __BuildControl__control23(grid.ClientSettings)
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewMods() As Telerik.Web.UI.RadPageView
        Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        PageViewMods = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewMods"
        pageView.Selected = True
        ' Overflow is hidden here and ScrollBars is Hidden on the multipage, so scrolling happens
        ' only inside the grid's own scroll area.
        CType(pageView, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "overflow:hidden;")
        Dim grid As TCAdmin.SDK.Web.UI.RadGrid
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        grid = __BuildControlGridMods()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageMods() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        RadMultiPageMods = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageMods"
        ' SelectedIndex 0 shows the only page view, PageViewMods, without any tab interaction.
        multiPage.SelectedIndex = 0
        multiPage.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Hidden
        Dim pageView As Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageView = __BuildControlPageViewMods()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim panel As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = panel
        ' The first div holds the tab strip and toolbar as a header row; the second div below
        ' holds the multipage content.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        tabStrip = __BuildControlRadTabStripMods()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "    "))
        multiPage = __BuildControlRadMultiPageMods()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = New Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        Dim parser As System.Web.UI.IParserAccessor = scriptBlock
        ' GridCreated passes the string "resizeGridToMaxHeight('<grid client id>')" to
        ' TCAdmin.LayoutManager.addHeaderResizeScript; a grid with client id "ctl00_GridMods"
        ' would register "resizeGridToMaxHeight('ctl00_GridMods')" for the layout manager to run.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function GridCreated(sender, args) {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(""resizeGridToMaxHeight('"" + sender.get_id() + ""')"");" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf))
        Return scriptBlock
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicemods_ascx)
        ' The panel is built first and the script block second, so the script follows the grid in
        ' the rendered output.
        Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base setup runs first, the shared string resource is registered next, and the tree
        ' is built last, because the builders call ApplyStyleSheetSkin(Me.Page) and rely on the
        ' control already being attached to its page.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
