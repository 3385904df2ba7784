' Builds in code the whole control tree of a two-pane editor for virtual directories and their
' file permissions, and emits client script that ties the panes and browse dialogs together.
' FrameworkInitialize points the control at its cached string resource, then calls
' __BuildControlTree, which descends through one builder per control. Each builder creates its
' control, stores it in the matching inherited field, applies skin and ID, and nests its children
' in markup order through IParserAccessor. The right pane holds four permission sections, and only
' the default one starts visible. The script block renders after the tree exists, so it can read
' the ClientIDs of the splitter and path boxes.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
''' <summary>
''' All the control fields this class assigns come from the VirtualFileSystem base, so each field
''' set below must be declared there with a type that accepts the control built for it. This class
''' fills them in and adds no fields of its own beyond the two shared ones.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_virtualfilesystem_ascx
    Inherits Web.Base.VirtualFileSystem

    ''' <summary>
    ''' Shared by every instance in the application domain. It turns True once the string resource
    ''' has been read, so later constructions skip the read and reuse the cached object.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the string resource read on first construction. FrameworkInitialize hands it to
    ''' SetStringResourcePointer, and every resource-based literal in the tree takes its text as a
    ''' slice of it.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Sets the control's app-relative path and reads the shared string resource only when no
    ''' earlier instance has done so. All child controls are created later, in FrameworkInitialize,
    ''' not here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' ASP.NET resolves "~" and relative URLs inside the control against this path. If the
        ' .ascx moves and this string does not change, those references still point at the
        ' Interface/Base/UserControls folder.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/VirtualFileSystem.ascx"
        If Not __initialized Then
            ' ReadStringResource loads the resource that belongs to this control type. Caching it
            ' in a shared field means the read happens once per application domain instead of on
            ' every request.
            __stringResource = Me.ReadStringResource()
            ' The flag is set only after the read returns. If ReadStringResource throws, the flag
            ' stays False and the next construction tries the read again.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Typed view of the current request's profile. CType raises an InvalidCastException if the
    ''' configured profile is some other type, and a Nothing profile passes through as Nothing.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by name, such as Page_Load. A method
    ''' of that shape in the base class runs only if something attaches it explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Casts the running HttpApplication to the site's global_asax type so its members can be
    ''' reached with type checking. Any other application type makes the cast throw.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Creates the script block whose body comes from __RenderRadScriptBlock1 instead of from child
    ''' controls. The block is the first child added to the control, so its script precedes the
    ''' splitter markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim ctrl As New Telerik.Web.UI.RadScriptBlock()
        ' Each builder stores its new control in the inherited field right after creating it. Code
        ' that reads these fields, such as the render method below, finds them set once the whole
        ' tree has been built.
        RadScriptBlock1 = ctrl
        ctrl.ID = "RadScriptBlock1"
        ' With a render delegate set, the block's output is produced by that method at render
        ' time. Render time comes after every builder has run, so the fields the delegate reads
        ' are no longer Nothing.
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the client script as text and splices in ClientIDs so that each function name is
    ''' unique per control instance. For example, with a ClientID of "vfs1" it defines vfs1Resize,
    ''' vfs1ResizeSplitter, vfs1_SetPhysicalRoot, vfs1_SetSubDirectoryPath and vfs1_SetFilePath. It
    ''' also reads the ClientIDs of RadSplitter1, TextBoxPhysicalPath, TextBoxSubDirectoryPath and
    ''' TextBoxFilePath, so renaming any of those fields or controls changes the script.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        writer.Write(vbCrLf & vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "    function ")
        writer.Write(Me.ClientID)
        ' The Resize function calls LayoutManager.resizeSplitter with the splitter's client ID so
        ' the splitter is re-measured. The ResizeSplitter function written next does exactly the
        ' same thing under a second name.
        writer.Write("Resize(){" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
        writer.Write(RadSplitter1.ClientID)
        writer.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ")
        writer.Write(Me.ClientID)
        writer.Write("ResizeSplitter() {" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
        writer.Write(RadSplitter1.ClientID)
        ' virtualFileSystemPageInit covers the body with a loading overlay and registers the
        ' Resize function as a header resize callback. Unlike the other functions, its name
        ' carries no ClientID prefix.
        writer.Write("');" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function virtualFileSystemPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
        writer.Write(Me.ClientID)
        ' The init function is called immediately only when window.FullScreenMode is truthy at the
        ' moment the script runs. Otherwise this script block defines it but does not call it.
        writer.Write("Resize);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        virtualFileSystemPageInit();" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function ")
        writer.Write(Me.ClientID)
        ' _SetPhysicalRoot is a dialog close handler. It first removes itself from the sender's
        ' close event, so it reacts to a single close only. It then copies the dialog argument
        ' into the physical path box, replacing the old value. A falsy argument, such as null or
        ' an empty string, leaves the box unchanged.
        writer.Write("_SetPhysicalRoot(sender, args)" & vbCrLf & "    {" & vbCrLf & "        sender.remove_close(")
        writer.Write(Me.ClientID)
        writer.Write("_SetPhysicalRoot);" & vbCrLf & "        var value = args.get_argument();" & vbCrLf & "        if(value)" & vbCrLf & "            $get('")
        writer.Write(TextBoxPhysicalPath.ClientID)
        writer.Write("').value = value;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ")
        writer.Write(Me.ClientID)
        ' _SetSubDirectoryPath appends instead of replacing. It trims the current box value and
        ' puts a ";" in front of the new entry unless the box is empty or already ends in ";". For
        ' example, "maps" plus "cfg" gives "maps;cfg", "maps;" plus "cfg" gives "maps;cfg", and an
        ' empty box plus "cfg" gives "cfg".
        writer.Write("_SetSubDirectoryPath(sender, args)" & vbCrLf & "    {" & vbCrLf & "        sender.remove_close(")
        writer.Write(Me.ClientID)
        writer.Write("_SetSubDirectoryPath);" & vbCrLf & "        var value = args.get_argument();" & vbCrLf & "        tbx = $get('")
        writer.Write(TextBoxSubDirectoryPath.ClientID)
        writer.Write("');" & vbCrLf & "        var currentvalue = (new String(tbx.value)).trim();" & vbCrLf & "        if(currentvalue.length > 0 && !currentvalue.endsWith("";""))" & vbCrLf & "            value="";"" + value;" & vbCrLf & vbCrLf & "        tbx.value = currentvalue + value;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ")
        writer.Write(Me.ClientID)
        ' _SetFilePath detaches itself the same way and applies the same trim-and-separator rule
        ' to the file path box. This keeps browse results in the ";"-separated list format that
        ' the box's tooltip describes. For example, " a.cfg " plus "b.cfg" gives "a.cfg;b.cfg".
        writer.Write("_SetFilePath(sender, args)" & vbCrLf & "    {" & vbCrLf & "        sender.remove_close(")
        writer.Write(Me.ClientID)
        writer.Write("_SetFilePath);" & vbCrLf & "        var value = args.get_argument();" & vbCrLf & "        tbx = $get('")
        writer.Write(TextBoxFilePath.ClientID)
        writer.Write("');" & vbCrLf & "        var currentvalue = (new String(tbx.value)).trim();" & vbCrLf & "        if(currentvalue.length > 0 && !currentvalue.endsWith("";""))" & vbCrLf & "            value="";"" + value;" & vbCrLf & "            " & vbCrLf & "        tbx.value = currentvalue + value;" & vbCrLf & "    }" & vbCrLf & "    </script>" & vbCrLf & vbCrLf)
    End Sub

    ''' <summary>
    ''' Builds the "add by file name" action node. Like its two siblings it starts with Visible
    ''' False, so at first render the tree shows only the parent node.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNewByNameNode() As Telerik.Web.UI.RadTreeNode
        Dim node As New Telerik.Web.UI.RadTreeNode()
        ' ApplyStyleSheetSkin runs before Text and Value are set. Values assigned after it
        ' override any defaults the theme's style sheet skin supplies.
        node.ApplyStyleSheetSkin(Me.Page)
        node.Text = "Add permissions by file name"
        ' The Value is a fixed key kept apart from the display Text, so the visible wording can
        ' change without changing the key.
        node.Value = "__NEWBYNAME"
        node.Visible = False
        Return node
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNewByFilePathNode() As Telerik.Web.UI.RadTreeNode
        Dim node As New Telerik.Web.UI.RadTreeNode()
        node.ApplyStyleSheetSkin(Me.Page)
        node.Text = "Add permissions by file path"
        node.Value = "__NEWBYFILEPATH"
        node.Visible = False
        Return node
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNewBySubDirNode() As Telerik.Web.UI.RadTreeNode
        Dim node As New Telerik.Web.UI.RadTreeNode()
        node.ApplyStyleSheetSkin(Me.Page)
        node.Text = "Add permisions by subdirectory"
        node.Value = "__NEWBYSUBDIR"
        node.Visible = False
        Return node
    End Function

    ''' <summary>
    ''' Adds the three hidden action nodes in a fixed order: by name, by file path, by subdirectory.
    ''' The order of these Add calls is their display order under the parent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlNewVirtualDirChildNodes(ByVal nodes As Telerik.Web.UI.RadTreeNodeCollection)
        Dim byNameNode As Telerik.Web.UI.RadTreeNode = Me.__BuildControlNewByNameNode()
        nodes.Add(byNameNode)
        Dim byFilePathNode As Telerik.Web.UI.RadTreeNode = Me.__BuildControlNewByFilePathNode()
        nodes.Add(byFilePathNode)
        Dim bySubDirNode As Telerik.Web.UI.RadTreeNode = Me.__BuildControlNewBySubDirNode()
        nodes.Add(bySubDirNode)
    End Sub

    ''' <summary>
    ''' Builds the single root node. It is marked selected, so it is highlighted on first render,
    ''' and expanded, so its children appear without a click once they are made visible.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNewVirtualDirNode() As Telerik.Web.UI.RadTreeNode
        Dim node As New Telerik.Web.UI.RadTreeNode()
        node.ApplyStyleSheetSkin(Me.Page)
        node.Selected = True
        node.Text = "New virtual directory"
        node.Value = "__NEWVIRTUALDIR"
        node.Expanded = True
        ' Children are built into node.Nodes before the node is returned, so the parent reaches
        ' the tree with its subtree already complete.
        Me.__BuildControlNewVirtualDirChildNodes(node.Nodes)
        Return node
    End Function

    ''' <summary>
    ''' The tree gets exactly one root, this node, and every other node in the tree hangs under it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlRootNodes(ByVal nodes As Telerik.Web.UI.RadTreeNodeCollection)
        Dim newVirtualDirNode As Telerik.Web.UI.RadTreeNode = Me.__BuildControlNewVirtualDirNode()
        nodes.Add(newVirtualDirNode)
    End Sub

    ''' <summary>
    ''' SkinID is set before ApplyStyleSheetSkin because the skin is looked up by that ID. Setting
    ''' it afterwards would leave the type's default skin applied instead of the "RadTreeView" one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTreeViewVirtualDirectories() As Telerik.Web.UI.RadTreeView
        Dim ctrl As New Telerik.Web.UI.RadTreeView()
        RadTreeViewVirtualDirectories = ctrl
        ctrl.SkinID = "RadTreeView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTreeViewVirtualDirectories"
        ' Root nodes are added to the tree's own collection, so the node structure is fixed by the
        ' time the left panel adds the tree as a child.
        Me.__BuildControlRootNodes(ctrl.Nodes)
        Return ctrl
    End Function

    ''' <summary>
    ''' The left panel holds only the tree. The literal controls around the tree carry line breaks
    ''' and spaces, so the rendered markup keeps its indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelLeft() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelLeft = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelLeft"
        Dim tree As Telerik.Web.UI.RadTreeView
        ' AddParsedSubObject appends each object to the panel's child controls in call order. The
        ' sequence of calls is therefore the render order, and reordering them reorders the
        ' output.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        tree = Me.__BuildControlRadTreeViewVirtualDirectories()
        parser.AddParsedSubObject(tree)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Left pane of the splitter, with an initial width of 200 pixels. The right pane is given no
    ''' width, so it takes the remaining space.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPaneLeft() As Telerik.Web.UI.RadPane
        Dim ctrl As New Telerik.Web.UI.RadPane()
        RadPaneLeft = ctrl
        ctrl.SkinID = "RadPane"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadPaneLeft"
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor
        ' The width is a pixel unit built from a Double. Changing UnitType to Percentage would
        ' size the pane relative to the splitter instead.
        ctrl.Width = New WebControls.Unit(200.0R, WebControls.UnitType.Pixel)
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        panel = Me.__BuildControlPanelLeft()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Split bar placed between the two panes. Its position follows from the order
    ''' __BuildControlRadSplitter1 adds it, after the left pane and before the right one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitBar1() As Telerik.Web.UI.RadSplitBar
        Dim ctrl As New Telerik.Web.UI.RadSplitBar()
        RadSplitBar1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadSplitBar1"
        ctrl.CollapseMode = Telerik.Web.UI.SplitBarCollapseMode.Forward
        Return ctrl
    End Function

    ''' <summary>
    ''' A nested user control built in code needs InitializeAsUserControl so it is tied to this page
    ''' and sets up its own children before it joins the tree. UseCellCss is set after that
    ''' initialization.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        ctrl.UseCellCss = False
        Return ctrl
    End Function

    ''' <summary>
    ''' The label text is fixed here and view state is off, so the text is not stored between
    ''' requests. A value set in code at run time must be set again on every request, or it reverts
    ''' to "Server:".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServer() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelServer = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServer"
        ctrl.EnableViewState = False
        ctrl.Text = "Server:"
        Return ctrl
    End Function

    ''' <summary>
    ''' Name cell of the server row. Its FieldName class is the same styling hook that the
    ''' hand-written name cells in the literal markup further down use.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlServerNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' SetAttribute through IAttributeAccessor writes the class straight into the td's
        ' attribute list, the same as a class attribute in markup would.
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        label = Me.__BuildControlLabelServer()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    ''' <summary>
    ''' Server picker with AutoPostBack off, so choosing a server waits for the next submit. The
    ''' permission mode lists in this control, by contrast, post back at once.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
        Servers1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Servers1"
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServerValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim servers As interface_base_usercontrols_objectselection_servers_ascx
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        servers = Me.__BuildControlServers1()
        parser.AddParsedSubObject(servers)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    ''' <summary>
    ''' Cells are added name first, then value, so the label renders to the left of the picker in
    ''' the same row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlServerListCells(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControlServerNameCell()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControlServerValueCell()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' The server row is a server control with an ID, so the whole row, picker included, can be
    ''' reached through the TRServerList field. A row with Visible False renders nothing at all.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTRServerList() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRServerList = row
        row.ID = "TRServerList"
        Me.__BuildControlServerListCells(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Label for the virtual directory name. It follows the same fixed-text, no-view-state rule as
    ''' the server label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVirtualDirectoryName() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelVirtualDirectoryName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVirtualDirectoryName"
        ctrl.Text = "Virtual Directory Name:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVirtualDirectoryNameNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        label = Me.__BuildControlLabelVirtualDirectoryName()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    ''' <summary>
    ''' This text box-and-label pair gets its look through LabelSkinID and TextBoxSkinID rather than
    ''' SkinID, and no ApplyStyleSheetSkin call is made for it here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxVirtualDirectoryName() As TCAdmin.SDK.Web.UI.TextBoxLabel
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBoxLabel()
        TextBoxVirtualDirectoryName = ctrl
        ctrl.ID = "TextBoxVirtualDirectoryName"
        ctrl.LabelSkinID = "Label"
        ctrl.TextBoxSkinID = "TextBox"
        ctrl.ToolTip = "The name of the directory that will be displayed in the FTP session."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVirtualDirectoryNameValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As TCAdmin.SDK.Web.UI.TextBoxLabel
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        textBox = Me.__BuildControlTextBoxVirtualDirectoryName()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlVirtualDirectoryNameCells(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControlVirtualDirectoryNameNameCell()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControlVirtualDirectoryNameValueCell()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVirtualDirectoryName() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVirtualDirectoryName = row
        row.ID = "TRVirtualDirectoryName"
        Me.__BuildControlVirtualDirectoryNameCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPhysicalPath() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelPhysicalPath = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPhysicalPath"
        ctrl.EnableViewState = False
        ctrl.Text = "Physical Root Path:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPhysicalPath() As TCAdmin.SDK.Web.UI.TextBoxLabel
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBoxLabel()
        TextBoxPhysicalPath = ctrl
        ctrl.ID = "TextBoxPhysicalPath"
        ctrl.LabelSkinID = "Label"
        ctrl.TextBoxSkinID = "TextBox"
        ctrl.ToolTip = "The physical path to the virtual directory root."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLinkButtonPhysicalRoot() As TCAdmin.SDK.Web.UI.DialogLinkButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.DialogLinkButton()
        DialogLinkButtonPhysicalRoot = ctrl
        ctrl.SkinID = "DialogLinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DialogLinkButtonPhysicalRoot"
        ctrl.DialogName = "FileSelectDialog"
        Dim parser As IParserAccessor = ctrl
        ' The link text is a child literal rather than a Text property, so it renders exactly as
        ' "[ Browse ]".
        parser.AddParsedSubObject(New LiteralControl("[ Browse ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDefaultPermissions() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelDefaultPermissions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDefaultPermissions"
        ctrl.EnableViewState = False
        ctrl.Text = "Permissions:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListDefaultPermissionsMode() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListDefaultPermissionsMode = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListDefaultPermissionsMode"
        ctrl.AutoPostBack = True
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.VirtualFileSystem.PermissionMode"
        ctrl.ToolTip = "Set the default permissions that will be applied to all directories and files in the specified path."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionRead() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionRead = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionRead"
        ctrl.Text = "Read"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionWrite() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionWrite = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionWrite"
        ctrl.Text = "Write"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionDelete() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionDelete = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionDelete"
        ctrl.Text = "Delete"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelBasicPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelBasicPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelBasicPermissions"
        Dim readBox, writeBox, deleteBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        readBox = Me.__BuildControlCheckBoxPermissionRead()
        parser.AddParsedSubObject(readBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        writeBox = Me.__BuildControlCheckBoxPermissionWrite()
        parser.AddParsedSubObject(writeBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        deleteBox = Me.__BuildControlCheckBoxPermissionDelete()
        parser.AddParsedSubObject(deleteBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionReadFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionReadFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionReadFiles"
        ctrl.Text = "Read files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionWriteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionWriteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionWriteFiles"
        ctrl.Text = "Write files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionRenameFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionRenameFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionRenameFiles"
        ctrl.Text = "Rename files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionDeleteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionDeleteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionDeleteFiles"
        ctrl.Text = "Delete files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionListDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionListDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionListDirectories"
        ctrl.Text = "List directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionCreateDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionCreateDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionCreateDirectories"
        ctrl.Text = "Create directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionRenameDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionRenameDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionRenameDirectories"
        ctrl.Text = "Rename directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPermissionDeleteDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPermissionDeleteDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPermissionDeleteDirectories"
        ctrl.Text = "Delete directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelAdvancedPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelAdvancedPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvancedPermissions"
        ctrl.Visible = False
        Dim readFiles, writeFiles, renameFiles, deleteFiles, listDirectories, createDirectories, renameDirectories, deleteDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        ' CreateResourceBasedLiteralControl takes an offset and a length into the string resource
        ' set in FrameworkInitialize and wraps that slice as a literal. The final True marks the
        ' text as ASCII-only. Editing the resource without updating these pairs shifts what each
        ' slice contains.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10755, 266, True))
        readFiles = Me.__BuildControlCheckBoxPermissionReadFiles()
        parser.AddParsedSubObject(readFiles)
        ' Each of these literals closes one checkbox's table cell and opens the next, which puts
        ' the file boxes side by side in one row. Dropping one leaves the cells unbalanced.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        writeFiles = Me.__BuildControlCheckBoxPermissionWriteFiles()
        parser.AddParsedSubObject(writeFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        renameFiles = Me.__BuildControlCheckBoxPermissionRenameFiles()
        parser.AddParsedSubObject(renameFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        deleteFiles = Me.__BuildControlCheckBoxPermissionDeleteFiles()
        parser.AddParsedSubObject(deleteFiles)
        ' Resource slice placed between the last file box and the first directory box.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11021, 284, True))
        listDirectories = Me.__BuildControlCheckBoxPermissionListDirectories()
        parser.AddParsedSubObject(listDirectories)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        createDirectories = Me.__BuildControlCheckBoxPermissionCreateDirectories()
        parser.AddParsedSubObject(createDirectories)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        renameDirectories = Me.__BuildControlCheckBoxPermissionRenameDirectories()
        parser.AddParsedSubObject(renameDirectories)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        deleteDirectories = Me.__BuildControlCheckBoxPermissionDeleteDirectories()
        parser.AddParsedSubObject(deleteDirectories)
        ' Ends the last cell, the row and the table. The opening tags come from markup earlier in
        ' this panel, so both ends must change together.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelPermissions"
        Dim basicPanel, advancedPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        basicPanel = Me.__BuildControlPanelBasicPermissions()
        parser.AddParsedSubObject(basicPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        advancedPanel = Me.__BuildControlPanelAdvancedPermissions()
        parser.AddParsedSubObject(advancedPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelPermissionsByDefault() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelPermissionsByDefault = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelPermissionsByDefault"
        Dim serverRow, nameRow As HtmlTableRow
        Dim physicalPathLabel As TCAdmin.SDK.Web.UI.Label
        Dim physicalPathTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel
        Dim physicalRootButton As TCAdmin.SDK.Web.UI.DialogLinkButton
        Dim permissionsLabel As TCAdmin.SDK.Web.UI.Label
        Dim permissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Dim permissionsPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        ' Resource slice that precedes the server row and begins this section's markup.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11305, 309, True))
        serverRow = Me.__BuildControlTRServerList()
        parser.AddParsedSubObject(serverRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        nameRow = Me.__BuildControlTRVirtualDirectoryName()
        parser.AddParsedSubObject(nameRow)
        ' Opens the physical path row and its FieldName cell. The literals that follow close the
        ' cell and open the FieldValue cell.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        physicalPathLabel = Me.__BuildControlLabelPhysicalPath()
        parser.AddParsedSubObject(physicalPathLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        physicalPathTextBox = Me.__BuildControlTextBoxPhysicalPath()
        parser.AddParsedSubObject(physicalPathTextBox)
        ' The "&nbsp;" keeps the browse link from sitting flush against the text box.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        physicalRootButton = Me.__BuildControlDialogLinkButtonPhysicalRoot()
        parser.AddParsedSubObject(physicalRootButton)
        ' Closes the physical path row and opens the permissions row with its FieldName cell for
        ' the next label.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        permissionsLabel = Me.__BuildControlLabelDefaultPermissions()
        parser.AddParsedSubObject(permissionsLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        permissionsMode = Me.__BuildControlDropDownListDefaultPermissionsMode()
        parser.AddParsedSubObject(permissionsMode)
        ' Resource slice placed between the mode list and the permissions container.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11614, 298, True))
        permissionsPanel = Me.__BuildControlPanelPermissions()
        parser.AddParsedSubObject(permissionsPanel)
        ' Resource slice that ends the section's markup after the permissions container.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11912, 319, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFileNames() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelFileNames = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFileNames"
        ctrl.Text = "File Names:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFileNames() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxFileNames = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxFileNames"
        ctrl.ToolTip = "The files that will have the permissions specified below. Specify more than one file by separating them with <b>;</b> Wildcards are supported. For example: app.exe;mod*.dll;game*.dll;pak?.pk?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorFileNames() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorFileNames = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorFileNames"
        ' Dynamic display takes no layout space until an error is shown, so the row does not grow
        ' while the box is filled in.
        ctrl.Display = WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxFileNames"
        ctrl.ValidationGroup = "PermissionsByFile"
        ctrl.ErrorMessage = "The file names are required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFilePermissions() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelFilePermissions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFilePermissions"
        ctrl.EnableViewState = False
        ctrl.Text = "Permissions:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListFileNamePermissionsMode() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListFileNamePermissionsMode = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListFileNamePermissionsMode"
        ctrl.AutoPostBack = True
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.VirtualFileSystem.PermissionMode"
        ctrl.ToolTip = "Set the permissions that will be applied to all matching files in the root and subdirectories."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionRead() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionRead = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionRead"
        ctrl.Text = "Read"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionWrite() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionWrite = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionWrite"
        ctrl.Text = "Write"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionDelete() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionDelete = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionDelete"
        ctrl.Text = "Delete"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelBasicFilePermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelBasicFilePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelBasicFilePermissions"
        Dim readBox, writeBox, deleteBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        readBox = Me.__BuildControlCheckBoxFilePermissionRead()
        parser.AddParsedSubObject(readBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        writeBox = Me.__BuildControlCheckBoxFilePermissionWrite()
        parser.AddParsedSubObject(writeBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        deleteBox = Me.__BuildControlCheckBoxFilePermissionDelete()
        parser.AddParsedSubObject(deleteBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionReadFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionReadFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionReadFiles"
        ctrl.Text = "Read files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionWriteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionWriteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionWriteFiles"
        ctrl.Text = "Write files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionRenameFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionRenameFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionRenameFiles"
        ctrl.Text = "Rename files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePermissionDeleteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePermissionDeleteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePermissionDeleteFiles"
        ctrl.Text = "Delete files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelAdvancedFilePermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelAdvancedFilePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvancedFilePermissions"
        ctrl.Visible = False
        Dim readFiles, writeFiles, renameFiles, deleteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12231, 266, True))
        readFiles = Me.__BuildControlCheckBoxFilePermissionReadFiles()
        parser.AddParsedSubObject(readFiles)
        ' Cell boundary literal, the same shape as those in the default section's advanced panel.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        writeFiles = Me.__BuildControlCheckBoxFilePermissionWriteFiles()
        parser.AddParsedSubObject(writeFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        renameFiles = Me.__BuildControlCheckBoxFilePermissionRenameFiles()
        parser.AddParsedSubObject(renameFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        deleteFiles = Me.__BuildControlCheckBoxFilePermissionDeleteFiles()
        parser.AddParsedSubObject(deleteFiles)
        ' Closes the last cell, the row and the table of this advanced panel.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelFilePermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelFilePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelFilePermissions"
        Dim basicPanel, advancedPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        basicPanel = Me.__BuildControlPanelBasicFilePermissions()
        parser.AddParsedSubObject(basicPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        advancedPanel = Me.__BuildControlPanelAdvancedFilePermissions()
        parser.AddParsedSubObject(advancedPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelPermissionsByFile() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelPermissionsByFile = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelPermissionsByFile"
        ctrl.Visible = False
        Dim fileNamesLabel As TCAdmin.SDK.Web.UI.Label
        Dim fileNamesTextBox As TCAdmin.SDK.Web.UI.TextBox
        Dim fileNamesValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim permissionsLabel As TCAdmin.SDK.Web.UI.Label
        Dim permissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Dim permissionsPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        ' Resource slice that opens the section's markup before the file names label.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12497, 407, True))
        fileNamesLabel = Me.__BuildControlLabelFileNames()
        parser.AddParsedSubObject(fileNamesLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        fileNamesTextBox = Me.__BuildControlTextBoxFileNames()
        parser.AddParsedSubObject(fileNamesTextBox)
        ' The validator sits in a div with class Validator right after the text box, inside the
        ' same value cell.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <div class=""Validator"">"))
        fileNamesValidator = Me.__BuildControlRequiredFieldValidatorFileNames()
        parser.AddParsedSubObject(fileNamesValidator)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        permissionsLabel = Me.__BuildControlLabelFilePermissions()
        parser.AddParsedSubObject(permissionsLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        permissionsMode = Me.__BuildControlDropDownListFileNamePermissionsMode()
        parser.AddParsedSubObject(permissionsMode)
        ' Resource slice placed between the mode list and the permissions container.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12904, 298, True))
        permissionsPanel = Me.__BuildControlPanelFilePermissions()
        parser.AddParsedSubObject(permissionsPanel)
        ' Resource slice that ends the by-file section.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13202, 319, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFilePath() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelFilePath = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFilePath"
        ctrl.Text = "File Path:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFilePath() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxFilePath = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxFilePath"
        ctrl.ToolTip = "The relative path to a file that will have the permissions specified below. Wildcards are supported. Specify more than one path by separating with <b>;</b> Use '-r' to also match files in subfolders. For example: $[FilePathExamples]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLinkButtonBrowseFilePath() As TCAdmin.SDK.Web.UI.DialogLinkButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.DialogLinkButton()
        DialogLinkButtonBrowseFilePath = ctrl
        ctrl.SkinID = "DialogLinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DialogLinkButtonBrowseFilePath"
        ctrl.DialogName = "FileSelectDialog"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Browse ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorFilePathPath() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorFilePathPath = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorFilePathPath"
        ctrl.Display = WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxFilePath"
        ctrl.ValidationGroup = "PermissionsByFilePath"
        ctrl.ErrorMessage = "The file path is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFilePathPermissions() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelFilePathPermissions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFilePathPermissions"
        ctrl.EnableViewState = False
        ctrl.Text = "Permissions:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListFilePathPermissionsMode() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListFilePathPermissionsMode = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListFilePathPermissionsMode"
        ctrl.AutoPostBack = True
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.VirtualFileSystem.PermissionMode"
        ctrl.ToolTip = "Set the permissions that will be applied to all files that match the specified path."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionRead() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionRead = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionRead"
        ctrl.Text = "Read"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionWrite() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionWrite = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionWrite"
        ctrl.Text = "Write"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionDelete() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionDelete = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionDelete"
        ctrl.Text = "Delete"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelBasicFilePathPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelBasicFilePathPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelBasicFilePathPermissions"
        Dim readBox, writeBox, deleteBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        readBox = Me.__BuildControlCheckBoxFilePathPermissionRead()
        parser.AddParsedSubObject(readBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        writeBox = Me.__BuildControlCheckBoxFilePathPermissionWrite()
        parser.AddParsedSubObject(writeBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        deleteBox = Me.__BuildControlCheckBoxFilePathPermissionDelete()
        parser.AddParsedSubObject(deleteBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionReadFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionReadFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionReadFiles"
        ctrl.Text = "Read files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionWriteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionWriteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionWriteFiles"
        ctrl.Text = "Write files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionRenameFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionRenameFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionRenameFiles"
        ctrl.Text = "Rename files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFilePathPermissionDeleteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFilePathPermissionDeleteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFilePathPermissionDeleteFiles"
        ctrl.Text = "Delete files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelAdvancedFilePathPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelAdvancedFilePathPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvancedFilePathPermissions"
        ctrl.Visible = False
        Dim readFiles, writeFiles, renameFiles, deleteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13521, 266, True))
        readFiles = Me.__BuildControlCheckBoxFilePathPermissionReadFiles()
        parser.AddParsedSubObject(readFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        writeFiles = Me.__BuildControlCheckBoxFilePathPermissionWriteFiles()
        parser.AddParsedSubObject(writeFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        renameFiles = Me.__BuildControlCheckBoxFilePathPermissionRenameFiles()
        parser.AddParsedSubObject(renameFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        deleteFiles = Me.__BuildControlCheckBoxFilePathPermissionDeleteFiles()
        parser.AddParsedSubObject(deleteFiles)
        ' Closes the last cell, the row and the table of this panel.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelFilePathPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelFilePathPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelFilePathPermissions"
        Dim basicPanel, advancedPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        basicPanel = Me.__BuildControlPanelBasicFilePathPermissions()
        parser.AddParsedSubObject(basicPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        advancedPanel = Me.__BuildControlPanelAdvancedFilePathPermissions()
        parser.AddParsedSubObject(advancedPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelPermissionsByFilePath() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelPermissionsByFilePath = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelPermissionsByFilePath"
        ctrl.Visible = False
        Dim filePathLabel As TCAdmin.SDK.Web.UI.Label
        Dim filePathTextBox As TCAdmin.SDK.Web.UI.TextBox
        Dim browseButton As TCAdmin.SDK.Web.UI.DialogLinkButton
        Dim filePathValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim permissionsLabel As TCAdmin.SDK.Web.UI.Label
        Dim permissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Dim permissionsPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        ' Resource slice that opens this section's markup before the file path label.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13787, 407, True))
        filePathLabel = Me.__BuildControlLabelFilePath()
        parser.AddParsedSubObject(filePathLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        filePathTextBox = Me.__BuildControlTextBoxFilePath()
        parser.AddParsedSubObject(filePathTextBox)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        browseButton = Me.__BuildControlDialogLinkButtonBrowseFilePath()
        parser.AddParsedSubObject(browseButton)
        ' The validator div follows the browse link, so an error shows below the box-and-link pair
        ' rather than between them.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <div class=""Validator"">"))
        filePathValidator = Me.__BuildControlRequiredFieldValidatorFilePathPath()
        parser.AddParsedSubObject(filePathValidator)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        permissionsLabel = Me.__BuildControlLabelFilePathPermissions()
        parser.AddParsedSubObject(permissionsLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        permissionsMode = Me.__BuildControlDropDownListFilePathPermissionsMode()
        parser.AddParsedSubObject(permissionsMode)
        ' Resource slice placed between the mode list and the permissions container.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14194, 298, True))
        permissionsPanel = Me.__BuildControlPanelFilePathPermissions()
        parser.AddParsedSubObject(permissionsPanel)
        ' Resource slice that ends the file path section.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14492, 319, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubDirectoryPath() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelSubDirectoryPath = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSubDirectoryPath"
        ctrl.EnableViewState = False
        ctrl.Text = "Subdirectory Path:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSubDirectoryPath() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSubDirectoryPath = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSubDirectoryPath"
        ctrl.ToolTip = "The relative path to a subdirectory that will have the permissions specified below. Specify more than one path by separating with <b>;</b> For example: $[SubDirectoryExamples]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLinkButtonBrowseSubDirectory() As TCAdmin.SDK.Web.UI.DialogLinkButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.DialogLinkButton()
        DialogLinkButtonBrowseSubDirectory = ctrl
        ctrl.SkinID = "DialogLinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DialogLinkButtonBrowseSubDirectory"
        ctrl.DialogName = "FileSelectDialog"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Browse ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorSubDirectoryPath() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorSubDirectoryPath = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorSubDirectoryPath"
        ctrl.Display = WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxSubDirectoryPath"
        ctrl.ValidationGroup = "PermissionsBySubDirectoryPath"
        ctrl.ErrorMessage = "The subdirectory path is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubDirectoryPermissions() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelSubDirectoryPermissions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSubDirectoryPermissions"
        ctrl.EnableViewState = False
        ctrl.Text = "Permissions:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSubDirectoryPathPermissionsMode() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListSubDirectoryPathPermissionsMode = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListSubDirectoryPathPermissionsMode"
        ctrl.AutoPostBack = True
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.VirtualFileSystem.PermissionMode"
        ctrl.ToolTip = "Set the permissions that will be applied to all directories and files in the specified path."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionRead() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionRead = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionRead"
        ctrl.Text = "Read"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionWrite() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionWrite = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionWrite"
        ctrl.Text = "Write"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionDelete() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionDelete = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionDelete"
        ctrl.Text = "Delete"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelBasicSubDirectoryPathPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelBasicSubDirectoryPathPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelBasicSubDirectoryPathPermissions"
        Dim readBox, writeBox, deleteBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        readBox = Me.__BuildControlCheckBoxSubDirectoryPathPermissionRead()
        parser.AddParsedSubObject(readBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        writeBox = Me.__BuildControlCheckBoxSubDirectoryPathPermissionWrite()
        parser.AddParsedSubObject(writeBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        deleteBox = Me.__BuildControlCheckBoxSubDirectoryPathPermissionDelete()
        parser.AddParsedSubObject(deleteBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionReadFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionReadFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionReadFiles"
        ctrl.Text = "Read files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionWriteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionWriteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionWriteFiles"
        ctrl.Text = "Write files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionRenameFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionRenameFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionRenameFiles"
        ctrl.Text = "Rename files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionDeleteFiles() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionDeleteFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionDeleteFiles"
        ctrl.Text = "Delete files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionListDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionListDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionListDirectories"
        ctrl.Text = "List directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionCreateDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionCreateDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionCreateDirectories"
        ctrl.Text = "Create directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionRenameDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionRenameDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionRenameDirectories"
        ctrl.Text = "Rename directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubDirectoryPathPermissionDeleteDirectories() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubDirectoryPathPermissionDeleteDirectories = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSubDirectoryPathPermissionDeleteDirectories"
        ctrl.Text = "Delete directories"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelAdvancedSubDirectoryPathPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelAdvancedSubDirectoryPathPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvancedSubDirectoryPathPermissions"
        ctrl.Visible = False
        Dim readFiles, writeFiles, renameFiles, deleteFiles, listDirectories, createDirectories, renameDirectories, deleteDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14811, 266, True))
        readFiles = Me.__BuildControlCheckBoxSubDirectoryPathPermissionReadFiles()
        parser.AddParsedSubObject(readFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        writeFiles = Me.__BuildControlCheckBoxSubDirectoryPathPermissionWriteFiles()
        parser.AddParsedSubObject(writeFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        renameFiles = Me.__BuildControlCheckBoxSubDirectoryPathPermissionRenameFiles()
        parser.AddParsedSubObject(renameFiles)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        deleteFiles = Me.__BuildControlCheckBoxSubDirectoryPathPermissionDeleteFiles()
        parser.AddParsedSubObject(deleteFiles)
        ' Resource slice placed between the file group and the directory group.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15077, 284, True))
        listDirectories = Me.__BuildControlCheckBoxSubDirectoryPathPermissionListDirectories()
        parser.AddParsedSubObject(listDirectories)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        createDirectories = Me.__BuildControlCheckBoxSubDirectoryPathPermissionCreateDirectories()
        parser.AddParsedSubObject(createDirectories)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        renameDirectories = Me.__BuildControlCheckBoxSubDirectoryPathPermissionRenameDirectories()
        parser.AddParsedSubObject(renameDirectories)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        deleteDirectories = Me.__BuildControlCheckBoxSubDirectoryPathPermissionDeleteDirectories()
        parser.AddParsedSubObject(deleteDirectories)
        ' Closes the last cell, the row and the table of this panel.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelSubDirectoryPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelSubDirectoryPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelSubDirectoryPermissions"
        Dim basicPanel, advancedPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        basicPanel = Me.__BuildControlPanelBasicSubDirectoryPathPermissions()
        parser.AddParsedSubObject(basicPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        advancedPanel = Me.__BuildControlPanelAdvancedSubDirectoryPathPermissions()
        parser.AddParsedSubObject(advancedPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelPermissionsBySubDirectory() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelPermissionsBySubDirectory = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelPermissionsBySubDirectory"
        ctrl.Visible = False
        Dim subDirectoryLabel As TCAdmin.SDK.Web.UI.Label
        Dim subDirectoryTextBox As TCAdmin.SDK.Web.UI.TextBox
        Dim browseButton As TCAdmin.SDK.Web.UI.DialogLinkButton
        Dim subDirectoryValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim permissionsLabel As TCAdmin.SDK.Web.UI.Label
        Dim permissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Dim permissionsPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        ' Resource slice that opens this section's markup.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15361, 407, True))
        subDirectoryLabel = Me.__BuildControlLabelSubDirectoryPath()
        parser.AddParsedSubObject(subDirectoryLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        subDirectoryTextBox = Me.__BuildControlTextBoxSubDirectoryPath()
        parser.AddParsedSubObject(subDirectoryTextBox)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        browseButton = Me.__BuildControlDialogLinkButtonBrowseSubDirectory()
        parser.AddParsedSubObject(browseButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <div class=""Validator"">"))
        subDirectoryValidator = Me.__BuildControlRequiredFieldValidatorSubDirectoryPath()
        parser.AddParsedSubObject(subDirectoryValidator)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        permissionsLabel = Me.__BuildControlLabelSubDirectoryPermissions()
        parser.AddParsedSubObject(permissionsLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        permissionsMode = Me.__BuildControlDropDownListSubDirectoryPathPermissionsMode()
        parser.AddParsedSubObject(permissionsMode)
        ' Resource slice placed between the mode list and the permissions container.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15768, 298, True))
        permissionsPanel = Me.__BuildControlPanelSubDirectoryPermissions()
        parser.AddParsedSubObject(permissionsPanel)
        ' Resource slice that ends the subdirectory section.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16066, 319, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelAllPermissions() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelAllPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAllPermissions"
        Dim byDefaultPanel, byFilePanel, byFilePathPanel, bySubDirectoryPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        byDefaultPanel = Me.__BuildControlPanelPermissionsByDefault()
        parser.AddParsedSubObject(byDefaultPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        byFilePanel = Me.__BuildControlPanelPermissionsByFile()
        parser.AddParsedSubObject(byFilePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        byFilePathPanel = Me.__BuildControlPanelPermissionsByFilePath()
        parser.AddParsedSubObject(byFilePathPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        bySubDirectoryPanel = Me.__BuildControlPanelPermissionsBySubDirectory()
        parser.AddParsedSubObject(bySubDirectoryPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelRight() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelRight = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelRight"
        ctrl.IsHeaderContainer = True
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim allPermissionsPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div>" & vbCrLf & "                "))
        toolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            <div style=""overflow: hidden;"">" & vbCrLf & "                "))
        allPermissionsPanel = Me.__BuildControlPanelAllPermissions()
        parser.AddParsedSubObject(allPermissionsPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPaneRight() As Telerik.Web.UI.RadPane
        Dim ctrl As New Telerik.Web.UI.RadPane()
        RadPaneRight = ctrl
        ctrl.SkinID = "RadPane"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadPaneRight"
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        panel = Me.__BuildControlPanelRight()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter1() As Telerik.Web.UI.RadSplitter
        Dim ctrl As New Telerik.Web.UI.RadSplitter()
        RadSplitter1 = ctrl
        ctrl.SkinID = "RadSplitter"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadSplitter1"
        ' Splitter and pane borders are both zero, so the panes' own panels supply any visible
        ' edges.
        ctrl.BorderSize = 0
        ctrl.Orientation = WebControls.Orientation.Vertical
        ' VisibleDuringInit False keeps the splitter hidden until its client-side setup finishes,
        ' so panes are not first shown at the wrong size.
        ctrl.VisibleDuringInit = False
        ctrl.PanesBorderSize = 0
        Dim leftPane As Telerik.Web.UI.RadPane
        Dim splitBar As Telerik.Web.UI.RadSplitBar
        Dim rightPane As Telerik.Web.UI.RadPane
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        leftPane = Me.__BuildControlRadPaneLeft()
        parser.AddParsedSubObject(leftPane)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        splitBar = Me.__BuildControlRadSplitBar1()
        parser.AddParsedSubObject(splitBar)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        rightPane = Me.__BuildControlRadPaneRight()
        parser.AddParsedSubObject(rightPane)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal container As interface_base_usercontrols_virtualfilesystem_ascx)
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1()
        Dim splitter As Telerik.Web.UI.RadSplitter
        Dim parser As IParserAccessor = container
        ' The script block goes in before the splitter, so its functions are defined in the page
        ' ahead of the splitter markup that follows.
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        splitter = Me.__BuildControlRadSplitter1()
        parser.AddParsedSubObject(splitter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base setup runs first. The string resource pointer is then set before the tree is built,
        ' because each CreateResourceBasedLiteralControl call reads through that pointer.
        MyBase.FrameworkInitialize()
        ' Offset 0 means the offsets passed to CreateResourceBasedLiteralControl count from the
        ' start of __stringResource.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub

End Class
End Namespace
