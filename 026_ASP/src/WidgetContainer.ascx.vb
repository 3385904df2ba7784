' Builds the server-side control tree of a widget container user control and renders its client
' script. FrameworkInitialize first points the control at a string resource that the first
' instance reads once, then calls __BuildControlTree. That method appends, in order, an AJAX
' manager proxy, a dock layout, a script block and a configuration panel. The dock layout holds a
' message area above a row of five dock zones. The configuration panel has module and widget
' dropdowns with Add and Cancel links. Each builder stores its new control in the member of the
' same name, and the script renderer later reads the zones' and panel's ClientIDs.
Imports Web.Base
Imports TCAdmin.SDK.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_widgetcontainer_ascx
    Inherits WidgetContainer

    ''' <summary>
    ''' Shared across all instances, so the string resource is read only by the first instance
    ''' constructed in the application domain.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the string resource read by the first instance. FrameworkInitialize hands it to every
    ''' instance; resource-based literals and WriteUTF8ResourceString calls draw their text from it.
    ''' </summary>
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Sets the virtual path to the control's markup before the one-time resource read below.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/WidgetContainer.ascx"
        ' Later instances skip the read and reuse the resource already cached in the shared field.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

#Region "Public Properties"

    ''' <summary>
    ''' Casts the request's profile with CType, so a profile object that is not a DefaultProfile
    ''' raises InvalidCastException when the property is read.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

#End Region

#Region "Protected Properties"

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        ' We will manually register any needed events, so we won't nedd AutoEvent Wireup support.
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Exposes the running application object typed as global_asax. The cast throws
    ''' InvalidCastException if the application instance is of another type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Context.ApplicationInstance, global_asax)
        End Get
    End Property

#End Region

#Region "Control Tree"

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
        Dim proxy As New Telerik.Web.UI.RadAjaxManagerProxy()
        ' The member is assigned before the control is configured or added, so other code can
        ' reach the proxy through RadAjaxManagerProxy1 once the tree is built.
        RadAjaxManagerProxy1 = proxy
        proxy.ID = "RadAjaxManagerProxy1"
        Return proxy
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMessage2() As TCAdmin.SDK.Web.UI.Message
        Dim msg As New TCAdmin.SDK.Web.UI.Message()
        Message2 = msg
        msg.SkinID = "Message"
        ' SkinID is set before ApplyStyleSheetSkin, which lets the page's stylesheet theme pick
        ' the "Message" skin for this control.
        msg.ApplyStyleSheetSkin(Me.Page)
        msg.ID = "Message2"
        Dim parser As System.Web.UI.IParserAccessor = msg
        ' The message receives a whitespace literal as its only parsed child. Any text it shows
        ' must be set elsewhere.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return msg
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadDockZone1() As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        RadDockZone1 = zone
        ' No SkinID is set before this call, so only a default skin from the stylesheet theme can
        ' apply to the zone.
        zone.ApplyStyleSheetSkin(Me.Page)
        zone.ID = "RadDockZone1"
        ' Each zone is at least 300 px high and exactly 375 px wide, so the five zones in one row
        ' need at least 5 × 375 = 1875 px of width. Zones 2 to 5 repeat these settings; change all
        ' five together to keep the columns even.
        zone.MinHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.MinWidth = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.Width = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return zone
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadDockZone2() As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        RadDockZone2 = zone
        zone.ApplyStyleSheetSkin(Me.Page)
        zone.ID = "RadDockZone2"
        zone.MinHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.MinWidth = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.Width = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return zone
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadDockZone3() As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        RadDockZone3 = zone
        zone.ApplyStyleSheetSkin(Me.Page)
        zone.ID = "RadDockZone3"
        zone.MinHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.MinWidth = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.Width = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return zone
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadDockZone4() As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        RadDockZone4 = zone
        zone.ApplyStyleSheetSkin(Me.Page)
        zone.ID = "RadDockZone4"
        zone.MinHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.MinWidth = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.Width = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return zone
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadDockZone5() As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        RadDockZone5 = zone
        zone.ApplyStyleSheetSkin(Me.Page)
        zone.ID = "RadDockZone5"
        zone.MinHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.MinWidth = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.Width = New System.Web.UI.WebControls.Unit(375.0R, System.Web.UI.WebControls.UnitType.Pixel)
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return zone
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadDockLayout1() As Telerik.Web.UI.RadDockLayout
        Dim layout As New Telerik.Web.UI.RadDockLayout()
        RadDockLayout1 = layout
        layout.ID = "RadDockLayout1"
        ' Embedded skins are turned off and a named skin is set, so the layout's look comes from
        ' that skin's stylesheets rather than the library's built-in ones.
        layout.EnableEmbeddedSkins = False
        layout.Skin = "TCAdmin"
        layout.Visible = True
        Dim msg As TCAdmin.SDK.Web.UI.Message
        ' These locals only carry each built child until it is added to the layout; the controls
        ' stay reachable through their members.
        Dim zone1, zone2, zone3, zone4, zone5 As Telerik.Web.UI.RadDockZone
        Dim parser As System.Web.UI.IParserAccessor = layout
        ' Opens a table whose first row has a single cell spanning five columns for Message2. That
        ' colspan matches the five "Top" cells added below, so adding or removing a zone means
        ' changing it too.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table Widgets"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""5"">" & vbCrLf & "                    "))
        msg = __BuildControlMessage2()
        parser.AddParsedSubObject(msg)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""Top"">" & vbCrLf & "                "))
        zone1 = __BuildControlRadDockZone1()
        ' Zones are appended strictly in order, one per "Top" cell. Each literal between them
        ' closes the previous cell and opens the next.
        parser.AddParsedSubObject(zone1)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""Top"">" & vbCrLf & "                "))
        zone2 = __BuildControlRadDockZone2()
        parser.AddParsedSubObject(zone2)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""Top"">" & vbCrLf & "                "))
        zone3 = __BuildControlRadDockZone3()
        parser.AddParsedSubObject(zone3)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""Top"">" & vbCrLf & "                "))
        zone4 = __BuildControlRadDockZone4()
        parser.AddParsedSubObject(zone4)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""Top"">" & vbCrLf & "                "))
        zone5 = __BuildControlRadDockZone5()
        parser.AddParsedSubObject(zone5)
        ' Closes the last cell, the row and the table opened by the first literal, so the layout's
        ' markup is well formed only if every literal stays paired.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf))
        Return layout
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim block As New Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = block
        block.ID = "RadScriptBlock1"
        ' With a render delegate set, the block renders by calling __RenderRadScriptBlock1 instead
        ' of rendering child controls; it is given none.
        block.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadScriptBlock1))
        Return block
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ")
        ' Each client function name is prefixed with this control's ClientID, so two instances on
        ' one page define separate functions. For example, ClientID "ctl00_W" yields
        ' "ctl00_WResizeDockZones".
        __w.Write(Me.ClientID)
        ' The footer height starts at 0 and changes only when an element with id "footer" exists
        ' on the page.
        __w.Write("ResizeDockZones() {" & vbCrLf & "        var footerheight=0;" & vbCrLf & "        if ($get(""footer""))" & vbCrLf & "            footerheight = $get(""footer"").offsetHeight;" & vbCrLf & "            " & vbCrLf & "        var dz1 = $get(""")
        ' Zone ClientIDs are read at render time, after the tree is built; the script therefore
        ' depends on RadDockZone1 through RadDockZone5 being assigned by their builders.
        __w.Write(RadDockZone1.ClientID)
        __w.Write(""");" & vbCrLf & "        var dz2 = $get(""")
        __w.Write(RadDockZone2.ClientID)
        __w.Write(""");" & vbCrLf & "        var dz3 = $get(""")
        __w.Write(RadDockZone3.ClientID)
        __w.Write(""");" & vbCrLf & "        var dz4 = $get(""")
        __w.Write(RadDockZone4.ClientID)
        __w.Write(""");" & vbCrLf & "        var dz5 = $get(""")
        __w.Write(RadDockZone5.ClientID)
        ' The rest of the script text up to the next function name is written from the string
        ' resource. Rendering therefore relies on SetStringResourcePointer having run in
        ' FrameworkInitialize.
        Me.WriteUTF8ResourceString(__w, 10408, 621, True)
        ' The ClientID written between the two resource writes prefixes another client function,
        ' following the same naming scheme as ResizeDockZones.
        __w.Write(Me.ClientID)
        Me.WriteUTF8ResourceString(__w, 11029, 395, True)
        __w.Write(Me.ClientID)
        ' The ConfigureWidgets function passes the configuration panel's client id to the
        ' client-side LayoutManager.fade call. This ties the script to the PanelConfiguration
        ' member built by __BuildControlPanelConfiguration.
        __w.Write("ConfigureWidgets() {" & vbCrLf & "        TCAdmin.LayoutManager.fade('")
        __w.Write(PanelConfiguration.ClientID)
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelModule() As TCAdmin.SDK.Web.UI.Label
        Dim lbl As New TCAdmin.SDK.Web.UI.Label()
        LabelModule = lbl
        lbl.SkinID = "Label"
        lbl.ApplyStyleSheetSkin(Me.Page)
        lbl.ID = "LabelModule"
        lbl.Text = "Module:"
        ' View state is off because the text is assigned again by this builder on every request,
        ' so nothing needs to survive a postback.
        lbl.EnableViewState = False
        Return lbl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListModule() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ddl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListModule = ddl
        ddl.ApplyStyleSheetSkin(Me.Page)
        ddl.ID = "DropDownListModule"
        ' Any data bound to this list must expose ModuleId and Name properties. AutoPostBack makes
        ' each change of selection post the page back at once.
        ddl.DataValueField = "ModuleId"
        ddl.DataTextField = "Name"
        ddl.AutoPostBack = True
        Return ddl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelWidget() As TCAdmin.SDK.Web.UI.Label
        Dim lbl As New TCAdmin.SDK.Web.UI.Label()
        LabelWidget = lbl
        lbl.SkinID = "Label"
        lbl.ApplyStyleSheetSkin(Me.Page)
        lbl.ID = "LabelWidget"
        lbl.Text = "Widget:"
        lbl.EnableViewState = False
        Return lbl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListWidget() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ddl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListWidget = ddl
        ddl.SkinID = "DropDownList"
        ddl.ApplyStyleSheetSkin(Me.Page)
        ddl.ID = "DropDownListWidget"
        ' Bound items must expose UserControlId and TabHeader. Without AutoPostBack, a change of
        ' selection is only sent to the server with the next postback, such as a click on Add.
        ddl.DataValueField = "UserControlId"
        ddl.DataTextField = "TabHeader"
        Return ddl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButtonAdd() As TCAdmin.SDK.Web.UI.LinkButton
        Dim btn As New TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonAdd = btn
        btn.SkinID = "LinkButton"
        btn.ApplyStyleSheetSkin(Me.Page)
        btn.ID = "LinkButtonAdd"
        ' The link button posts back when clicked. No Click handler is attached here, and since
        ' automatic event wiring is off, one must be attached explicitly.
        btn.Text = "[ Add ]"
        Return btn
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHyperLinkCancel() As TCAdmin.SDK.Web.UI.HyperLink
        Dim link As New TCAdmin.SDK.Web.UI.HyperLink()
        ' A hyperlink navigates instead of posting back, so Cancel raises no server event; no
        ' NavigateUrl is set here.
        HyperLinkCancel = link
        link.SkinID = "HyperLinkCommand"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkCancel"
        link.Text = "[ Cancel ]"
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMessage1() As TCAdmin.SDK.Web.UI.Message
        Dim msg As New TCAdmin.SDK.Web.UI.Message()
        Message1 = msg
        msg.SkinID = "Message"
        msg.ApplyStyleSheetSkin(Me.Page)
        msg.ID = "Message1"
        Dim parser As System.Web.UI.IParserAccessor = msg
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return msg
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelConfigContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim pnl As New TCAdmin.SDK.Web.UI.Panel()
        PanelConfigContainer = pnl
        pnl.ApplyStyleSheetSkin(Me.Page)
        pnl.ID = "PanelConfigContainer"
        Dim lblModule As TCAdmin.SDK.Web.UI.Label
        Dim ddlModule As TCAdmin.SDK.Web.UI.DropDownList
        Dim lblWidget As TCAdmin.SDK.Web.UI.Label
        Dim ddlWidget As TCAdmin.SDK.Web.UI.DropDownList
        Dim btnAdd As TCAdmin.SDK.Web.UI.LinkButton
        Dim lnkCancel As TCAdmin.SDK.Web.UI.HyperLink
        Dim msg As TCAdmin.SDK.Web.UI.Message
        Dim parser As System.Web.UI.IParserAccessor = pnl
        ' The panel's content opens with text taken from the string resource, so this builder also
        ' needs the resource pointer set before it runs.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11424, 294, True))
        lblModule = __BuildControlLabelModule()
        parser.AddParsedSubObject(lblModule)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        ddlModule = __BuildControlDropDownListModule()
        parser.AddParsedSubObject(ddlModule)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        lblWidget = __BuildControlLabelWidget()
        parser.AddParsedSubObject(lblWidget)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        ddlWidget = __BuildControlDropDownListWidget()
        parser.AddParsedSubObject(ddlWidget)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td colspan=""2"" class=""TCAdmin_VerticalSpacer""></td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""Centered"" colspan=""2"">" & vbCrLf & "                    "))
        btnAdd = __BuildControlLinkButtonAdd()
        parser.AddParsedSubObject(btnAdd)
        ' A single space literal separates the Add and Cancel links within the same centered cell.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" "))
        lnkCancel = __BuildControlHyperLinkCancel()
        parser.AddParsedSubObject(lnkCancel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    "))
        msg = __BuildControlMessage1()
        parser.AddParsedSubObject(msg)
        ' Closes the last row and the table, after Message1 sits in its own centered spacer row
        ' below the links.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
        Return pnl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelConfiguration() As TCAdmin.SDK.Web.UI.Panel
        Dim pnl As New TCAdmin.SDK.Web.UI.Panel()
        PanelConfiguration = pnl
        pnl.ApplyStyleSheetSkin(Me.Page)
        pnl.ID = "PanelConfiguration"
        ' The server never sets Visible to False on this panel, so it is always rendered. Its
        ' client-side appearance is left to these two CSS classes and the ConfigureWidgets fade
        ' script.
        pnl.CssClass = "HiddenToolBarPopupPanel AddWidgetPanel"
        Dim container As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = pnl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        ' The inner container is the panel's only non-whitespace child, so all of the form's
        ' fields sit one level below PanelConfiguration.
        container = __BuildControlPanelConfigContainer()
        parser.AddParsedSubObject(container)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return pnl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_widgetcontainer_ascx)
        ' The order of AddParsedSubObject calls below sets the render order: proxy, dock layout,
        ' script block, then configuration panel. Each pair is separated by a line-break literal.
        Dim proxy As Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManagerProxy1()
        Dim layout As Telerik.Web.UI.RadDockLayout
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
        Dim configPanel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(proxy)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        layout = __BuildControlRadDockLayout1()
        parser.AddParsedSubObject(layout)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        ' The configuration panel is built last, but its ClientID is only read when the script
        ' block renders, by which time the whole tree exists.
        configPanel = __BuildControlPanelConfiguration()
        parser.AddParsedSubObject(configPanel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, before the resource pointer is set and the children
        ' are added.
        MyBase.FrameworkInitialize()
        ' The pointer must be set before __BuildControlTree, because the configuration container
        ' creates a resource-based literal while it is being built.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The control passes itself as the parent, so every top-level child is added directly to
        ' this user control.
        __BuildControlTree(Me)
    End Sub

#End Region

End Class
End Namespace
