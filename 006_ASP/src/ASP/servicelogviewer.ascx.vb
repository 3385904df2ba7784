' Builds the control tree for a user control that lists service log files in a paged, sortable,
' scrollable grid, with download and stream actions for each file. FrameworkInitialize is the
' entry point: it calls __BuildControlTree, which creates a panel holding a tab toolbar and the
' grid, and then a client script block. A chain of builder methods assembles the grid's columns.
' Each column's ItemTemplate points back to another builder that runs once per row, and its
' DataBinding handlers read the current row's fields through Eval. The string resource read by the
' first instance is kept in shared fields and reused by every later instance.
Namespace ASP
''' <summary>
''' The builders assign the controls they create to LogFiles, TabToolBar1, PanelContainer and
''' RadScriptBlock1, so the rest of the class can reach those controls by name after
''' FrameworkInitialize has run.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_servicelogviewer_ascx
    Inherits Global.Web.GameHosting.ServiceLogViewer1

    ''' <summary>
    ''' Shared by every instance in the application domain; it is set after the first construction
    ''' so that the resource is read only once.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the result of ReadStringResource, which FrameworkInitialize passes to
    ''' SetStringResourcePointer for each new instance.
    ''' </summary>
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' The app-relative path is set before anything else so that relative URLs and resources
        ' inside the control resolve against the control's own location.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceLogViewer.ascx"
        ' Only the first constructed instance reads the resource; later instances find
        ' __initialized True and reuse the cached object.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException if the request's profile is not a DefaultProfile.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Returning False turns off automatic wiring of Page_Load-style methods, so every
            ' handler in this class has to be attached explicitly with AddHandler, as the builders
            ' below do.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' The cast fails with InvalidCastException when the running application instance is
            ' not global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        ' Builds the toolbar that sits above the grid and stores it in TabToolBar1.
        Dim ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = ctrl
        ' The control is created with New rather than loaded from markup, so it has to be attached
        ' to the page this way before its properties are used.
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        ctrl.DisableBottomBorder = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As TCAdmin.SDK.Web.UI.Image
        ' Builds the per-row file icon; its DataBinding handler fills it in when the row binds.
        Dim ctrl As TCAdmin.SDK.Web.UI.Image = New TCAdmin.SDK.Web.UI.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Icon"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control6
        Return ctrl
    End Function

    ''' <summary>
    ''' Runs once per grid row during data binding, and Eval reads from that row's data item.
    ''' </summary>
    Public Sub __DataBinding__control6(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.Image = CType(sender, TCAdmin.SDK.Web.UI.Image)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(Me.Eval("IconImage"), System.Globalization.CultureInfo.CurrentCulture)
        ' Visible only on a non-mobile theme for an entry that is not a directory. For example, a
        ' file row on desktop gives True And True, so the icon shows; a directory row gives False.
        ' VB's And evaluates both sides, so IsDirectory is read even on mobile.
        target.Visible = Not TCAdmin.SDK.Web.Theme.IsMobile() And Not CBool(Me.Eval("IsDirectory"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As TCAdmin.SDK.Web.UI.Label
        ' Builds the label that shows the file name in each row.
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Name"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control7
        Return ctrl
    End Function

    Public Sub __DataBinding__control7(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Text = System.Convert.ToString(Me.Eval("FullName"), System.Globalization.CultureInfo.CurrentCulture)
        ' Directory rows also hide the name, so such a row shows neither icon nor name in this
        ' column.
        target.Visible = Not CBool(Me.Eval("IsDirectory"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As System.Web.UI.Control)
        Dim icon As TCAdmin.SDK.Web.UI.Image
        Dim nameLabel As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                           <! -- File links -->" & vbCrLf & "                            "))
        icon = __BuildControl__control6()
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        nameLabel = __BuildControl__control7()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' The template calls __BuildControl__control5 for every row. The Nothing argument means no
        ' extraction method is given, so no values are read back out of this template.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control5), Nothing)
        column.HeaderText = "Name"
        column.UniqueName = "Name"
        ' Sorting on this column orders rows by FullName, the same value the label shows.
        column.SortExpression = "FullName"
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As TCAdmin.SDK.Web.UI.Label
        ' Builds the per-row size label.
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelLength"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control10
        Return ctrl
    End Function

    Public Sub __DataBinding__control10(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The text is Length converted with the current culture; this is what the user sees in the
        ' Size column.
        target.Text = System.Convert.ToString(Me.Eval("Length"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.Control)
        Dim lengthLabel As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        lengthLabel = __BuildControl__control10()
        parser.AddParsedSubObject(lengthLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Each Size cell is built per row by __BuildControl__control9.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control9), Nothing)
        ' Filtering starts switched off for this column; VaryByDataType below lets the filter list
        ' offer options that fit a Long.
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.NoFilter
        column.DataField = "Length"
        column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
        column.ForceExtractValue = Telerik.Web.UI.GridForceExtractValues.None
        column.HeaderText = "Size"
        column.UniqueName = "Size"
        ' Sorting uses LengthBytes while the cell shows Length, so rows are ordered by the
        ' LengthBytes value rather than by the displayed text. Both must describe the same size
        ' for the order to match what is shown.
        column.SortExpression = "LengthBytes"
        ' Declaring Long lets the grid treat the column as numeric when filtering.
        column.DataType = GetType(Long)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As TCAdmin.SDK.Web.UI.Label
        ' Builds the per-row creation-time label.
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreationTime"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control13
        Return ctrl
    End Function

    Public Sub __DataBinding__control13(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The UTC value is shown as stored, formatted by the request's current culture, so the
        ' same time can read differently for users with different culture settings.
        target.Text = System.Convert.ToString(Me.Eval("CreationTimeUtc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.Control)
        Dim creationLabel As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        creationLabel = __BuildControl__control13()
        parser.AddParsedSubObject(creationLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Each Created cell is built per row by __BuildControl__control12.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control12), Nothing)
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.NoFilter
        column.DataField = "CreationTimeUtc"
        column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
        column.ForceExtractValue = Telerik.Web.UI.GridForceExtractValues.None
        column.HeaderText = "Created"
        column.UniqueName = "Created"
        ' Sorting on CreationTimeUtc orders by the underlying DateTime value, which is not
        ' affected by the culture-dependent text in the cell.
        column.SortExpression = "CreationTimeUtc"
        column.DataType = GetType(System.DateTime)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As TCAdmin.SDK.Web.UI.Label
        ' Builds the per-row last-modified label.
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelLastWriteTime"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control16
        Return ctrl
    End Function

    Public Sub __DataBinding__control16(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Like the Created column, it shows the UTC value formatted with the current culture.
        target.Text = System.Convert.ToString(Me.Eval("LastWriteTimeUtc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control15(ByVal __ctrl As System.Web.UI.Control)
        Dim lastWriteLabel As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        lastWriteLabel = __BuildControl__control16()
        parser.AddParsedSubObject(lastWriteLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Each Modified cell is built per row by __BuildControl__control15.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control15), Nothing)
        column.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.NoFilter
        column.DataField = "LastWriteTimeUtc"
        column.FilterListOptions = Telerik.Web.UI.GridFilterListOptions.VaryByDataType
        column.ForceExtractValue = Telerik.Web.UI.GridForceExtractValues.None
        column.HeaderText = "Modified"
        column.UniqueName = "Modified"
        ' Sorts by the LastWriteTimeUtc DateTime value, so newest-first ordering follows real
        ' time, not the text.
        column.SortExpression = "LastWriteTimeUtc"
        column.DataType = GetType(System.DateTime)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As TCAdmin.SDK.Web.UI.LinkButton
        ' Builds the Download action button for a row; GridLinkButtonClick tells it apart from the
        ' other actions by CommandName.
        Dim ctrl As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonDownload"
        ctrl.CommandName = "Download"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control19
        ' Removing the handler before adding it ensures the button holds exactly one subscription
        ' to GridLinkButtonLoad and one to GridLinkButtonClick.
        RemoveHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
        AddHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
        RemoveHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
        AddHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
        Return ctrl
    End Function

    Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' CommandArgument carries the row's FullName, so the click handler knows which file the
        ' action applies to.
        target.CommandArgument = System.Convert.ToString(Me.Eval("FullName"), System.Globalization.CultureInfo.CurrentCulture)
        ' The caption comes from Button_Download, converted to text with the current culture.
        target.Text = System.Convert.ToString(Button_Download, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control20() As TCAdmin.SDK.Web.UI.LinkButton
        ' Builds the Stream action button, which shares the same Load and Click handlers and is
        ' told apart by its "Stream" command name.
        Dim ctrl As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonStreamFile"
        ctrl.CommandName = "Stream"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control20
        ' The same remove-then-add pattern keeps one subscription per handler.
        RemoveHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
        AddHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
        RemoveHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
        AddHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
        Return ctrl
    End Function

    Public Sub __DataBinding__control20(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' As with Download, the row's FullName is passed as the command argument.
        target.CommandArgument = System.Convert.ToString(Me.Eval("FullName"), System.Globalization.CultureInfo.CurrentCulture)
        target.Text = System.Convert.ToString(Button_StreamFile, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As TCAdmin.SDK.Web.UI.LinkButton
        ' Builds the StreamNewWindow action button, told apart by its own command name.
        Dim ctrl As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonStreamFileNewWindow"
        ctrl.CommandName = "StreamNewWindow"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control21
        ' The same remove-then-add pattern keeps one subscription per handler.
        RemoveHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
        AddHandler ctrl.Load, AddressOf Me.GridLinkButtonLoad
        RemoveHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
        AddHandler ctrl.Click, AddressOf Me.GridLinkButtonClick
        Return ctrl
    End Function

    Public Sub __DataBinding__control21(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As TCAdmin.SDK.Web.UI.LinkButton = CType(sender, TCAdmin.SDK.Web.UI.LinkButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(Me.Eval("FullName"), System.Globalization.CultureInfo.CurrentCulture)
        target.Text = System.Convert.ToString(Button_NewWindow, System.Globalization.CultureInfo.CurrentCulture)
        ' This action is hidden on a mobile theme, so mobile users see only Download and Stream.
        target.Visible = Not TCAdmin.SDK.Web.Theme.IsMobile()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control18(ByVal __ctrl As System.Web.UI.Control)
        Dim downloadButton, streamButton, newWindowButton As TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        downloadButton = __BuildControl__control19()
        parser.AddParsedSubObject(downloadButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                            "))
        streamButton = __BuildControl__control20()
        parser.AddParsedSubObject(streamButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                            "))
        newWindowButton = __BuildControl__control21()
        parser.AddParsedSubObject(newWindowButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Each Actions cell is built per row by __BuildControl__control18. No SortExpression or
        ' DataField is set, so this column has no sort or filter.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control18), Nothing)
        column.HeaderText = "Actions"
        column.UniqueName = "Actions"
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim nameColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control4()
        __ctrl.Add(nameColumn)
        Dim sizeColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control8()
        __ctrl.Add(sizeColumn)
        Dim createdColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control11()
        __ctrl.Add(createdColumn)
        Dim modifiedColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control14()
        __ctrl.Add(modifiedColumn)
        Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control17()
        __ctrl.Add(actionsColumn)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        __ctrl.CommandItemDisplay = Telerik.Web.UI.GridCommandItemDisplay.None
        ' When the page index must be reset, for example after sorting, the grid returns to the
        ' first page.
        __ctrl.CurrentResetPageIndexAction = Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
        Dim tableView As Telerik.Web.UI.GridTableView = __ctrl
        ' In VB, New String(0) {} makes an array with one element, index 0, which holds the single
        ' key name.
        Dim keyNames As String() = New String(0) {}
        keyNames(0) = "FullName"
        ' Each row is keyed by FullName, the same value the action buttons pass as their command
        ' argument.
        tableView.DataKeyNames = keyNames
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __BuildControl__control3(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.GridScrolling)
        __ctrl.AllowScroll = True
        __ctrl.UseStaticHeaders = True
        __ctrl.SaveScrollPosition = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.GridClientEvents)
        __ctrl.OnGridCreated = "GridCreated"
        __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
        __ctrl.OnRowMouseOut = "onRowMouseOut"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control22(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __BuildControl__control23(__ctrl.Scrolling)
        __BuildControl__control24(__ctrl.ClientEvents)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLogFiles() As TCAdmin.SDK.Web.UI.RadGrid
        ' Builds the log file grid and stores it in LogFiles.
        Dim grid As TCAdmin.SDK.Web.UI.RadGrid = New TCAdmin.SDK.Web.UI.RadGrid()
        LogFiles = grid
        grid.SkinID = "SimpleGrid"
        grid.ApplyStyleSheetSkin(Me.Page)
        grid.ID = "LogFiles"
        ' With automatic columns off, only the five columns from __BuildControl__control3 are
        ' shown, whatever other fields the data items have.
        grid.AutoGenerateColumns = False
        grid.GridLines = System.Web.UI.WebControls.GridLines.None
        ' LINQ expressions are turned off, so the grid does not use them when it sorts, filters or
        ' pages the bound data.
        grid.EnableLinqExpressions = False
        ' Table settings and columns are applied before the client settings.
        __BuildControl__control2(grid.MasterTableView)
        __BuildControl__control22(grid.ClientSettings)
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        ' Builds the outer panel and stores it in PanelContainer; the panel contains the toolbar
        ' and the grid.
        Dim panel As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        ' Marks the panel as a header container.
        panel.IsHeaderContainer = True
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim grid As TCAdmin.SDK.Web.UI.RadGrid
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        ' The grid sits in a div with overflow hidden and a DontChangeOverFlow attribute, so the
        ' grid's own scrolling, not the page's, handles overflow.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""overflow:hidden;"" DontChangeOverFlow=""true"">" & vbCrLf & "        "))
        ' The grid is built after the toolbar, so it follows the toolbar within the panel.
        grid = __BuildControlLogFiles()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = New Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        Dim parser As System.Web.UI.IParserAccessor = scriptBlock
        ' GridCreated runs on the client when the grid is created. It registers a header-resize
        ' script that calls resizeGridToMaxHeight with the grid's client id, so the grid is
        ' resized to the largest height available.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function GridCreated(sender, args) {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(""resizeGridToMaxHeight('"" + sender.get_id() + ""')"");" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf))
        Return scriptBlock
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicelogviewer_ascx)
        Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first, then the string resource pointer is set. The tree is
        ' built last, once the cached resource set up by the constructor is in place.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
