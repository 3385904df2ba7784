' Builds the live-tracking control's child tree in code. The tree is a header panel holding a
' vertical splitter, with a checkbox list box in the left pane and a map control in live mode in
' the main pane. FrameworkInitialize points the control at a string resource that is loaded once
' and shared, then builds the tree; each builder stores its control in the matching field before
' nesting it through IParserAccessor. Output goes through a render delegate that writes client
' script wired to the splitter, list box and tracking manager client IDs, then renders the panel.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Web.GeoTracking

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_geotracking_usercontrols_livetracking_ascx
    Inherits LiveTracking1

    ''' <summary>
    ''' Shared by every instance, so only the first constructor call reads the string resource and
    ''' later instances reuse __stringResource.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GeoTracking/UserControls/LiveTracking.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadListBoxTracking() As RadListBox
        Dim b As New RadListBox()
        RadListBoxTracking = b
        ' The stylesheet skin is applied before the explicit property settings below, so these
        ' values take precedence over skin values.
        b.ApplyStyleSheetSkin(Me.Page)
        b.ID = "RadListBoxTracking"
        b.Height = New Unit(100.0R, UnitType.Percentage)
        b.Width = New Unit(100.0R, UnitType.Percentage)
        b.CheckBoxes = True
        ' These are only names of browser-side functions, so renaming the script functions means
        ' changing these strings to match.
        b.OnClientSelectedIndexChanged = "RadListBoxTracking_SelectedIndexChanged"
        b.OnClientSelectedIndexChanging = "RadListBoxTracking_SelectedIndexChanging"
        b.OnClientItemChecked = "RadListBoxTracking_OnClientItemChecked"
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPaneLeft() As RadPane
        Dim b As New RadPane()
        RadPaneLeft = b
        b.ApplyStyleSheetSkin(Me.Page)
        b.ID = "RadPaneLeft"
        b.Scrolling = SplitterPaneScrolling.None
        b.Width = New Unit(200.0R, UnitType.Pixel)
        Dim parser As IParserAccessor = CType(b, IParserAccessor)
        ' The whitespace literals keep the markup's layout, which makes the list box the pane's
        ' second child rather than its first.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlRadListBoxTracking())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitBar1() As RadSplitBar
        Dim b As New RadSplitBar()
        RadSplitBar1 = b
        b.ApplyStyleSheetSkin(Me.Page)
        b.ID = "RadSplitBar1"
        b.CollapseMode = SplitBarCollapseMode.Forward
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMap1() As interface_geotracking_usercontrols_map_ascx
        Dim b As New interface_geotracking_usercontrols_map_ascx()
        ' The control is built as the derived class but stored through its Map type;
        ' Map1.TrackingManager is read later by the render delegate.
        Map1 = CType(b, Map)
        ' A user control created with New must be bound to the page with InitializeAsUserControl
        ' before use.
        b.InitializeAsUserControl(Me.Page)
        b.ID = "Map1"
        b.LiveMode = True
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPane() As RadPane
        Dim b As New RadPane()
        MainPane = b
        b.ApplyStyleSheetSkin(Me.Page)
        b.ID = "MainPane"
        b.Scrolling = SplitterPaneScrolling.None
        Dim parser As IParserAccessor = CType(b, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlMap1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter1() As RadSplitter
        Dim b As New RadSplitter()
        RadSplitter1 = b
        b.ApplyStyleSheetSkin(Me.Page)
        ' SplitterLoaded is the function written by __Render__control1, so this string and the
        ' emitted script must stay in step.
        b.OnClientLoad = "SplitterLoaded"
        b.ID = "RadSplitter1"
        b.Skin = "Windows7"
        b.BorderSize = 0
        b.PanesBorderSize = 0
        b.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        ' Keeps the splitter hidden while it initialises in the browser.
        b.VisibleDuringInit = False
        b.Width = New Unit(100.0R, UnitType.Percentage)
        Dim parser As IParserAccessor = CType(b, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ' The order of these children (left pane, split bar, main pane) fixes the panes'
        ' left-to-right layout.
        parser.AddParsedSubObject(__BuildControlRadPaneLeft())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlRadSplitBar1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMainPane())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim b As New TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = b
        ' SkinID is set before ApplyStyleSheetSkin so the skin lookup uses the "Panel" entry.
        b.SkinID = "Panel"
        b.ApplyStyleSheetSkin(Me.Page)
        b.ID = "PanelContainer"
        b.IsHeaderContainer = True
        Dim parser As IParserAccessor = CType(b, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadSplitter1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return b
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_geotracking_usercontrols_livetracking_ascx)
        ' The panel is the control's only parsed child, which __Render__control1 relies on when it
        ' renders Controls(0).
        Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(panel)
        ' The delegate replaces default child rendering, so the panel appears only because the
        ' delegate renders it explicitly.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        ' Resize function names are prefixed with Me.ClientID so each instance gets its own names;
        ' a ClientID of "ctl00_Live" yields ctl00_LiveResize and ctl00_LiveResizeSplitter.
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ")
        __w.Write(Me.ClientID)
        __w.Write("Resize(){" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
        __w.Write(RadSplitter1.ClientID)
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ")
        __w.Write(Me.ClientID)
        __w.Write("ResizeSplitter() {" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
        __w.Write(RadSplitter1.ClientID)
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function pageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
        __w.Write(Me.ClientID)
        ' pageInit runs at once only when the browser's window.FullScreenMode is truthy.
        __w.Write("Resize);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        pageInit();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function SplitterLoaded(sender, args) {" & vbCrLf & "        ")
        __w.Write(Me.ClientID)
        ' Resource slices are interleaved with client IDs: 0+266=266, 266+517=783, 783+410=1193,
        ' then 1193+374 ends at 1567. Each offset is the previous offset plus its length, so
        ' changing one length shifts every later offset.
        Me.WriteUTF8ResourceString(__w, 0, 266, True)
        __w.Write(Map1.TrackingManager.ClientID)
        Me.WriteUTF8ResourceString(__w, 266, 517, True)
        __w.Write(Map1.TrackingManager.ClientID)
        Me.WriteUTF8ResourceString(__w, 783, 410, True)
        __w.Write(RadListBoxTracking.ClientID)
        __w.Write("'  , '');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ")
        __w.Write(Me.ClientID)
        __w.Write("_ApplicationLoaded(){" & vbCrLf & "        //Recover followed asset" & vbCrLf & "        var selected = $find(""")
        __w.Write(RadListBoxTracking.ClientID)
        __w.Write(""").get_selectedItem();" & vbCrLf & "        if(selected){" & vbCrLf & "            var trackingman = $find(""")
        __w.Write(Map1.TrackingManager.ClientID)
        Me.WriteUTF8ResourceString(__w, 1193, 374, True)
        ' The panel is rendered after the script, so the script precedes the splitter markup in
        ' the output.
        parameterContainer.Controls(0).RenderControl(__w)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The resource pointer must be set before rendering, because the render delegate reads
        ' slices of it.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
