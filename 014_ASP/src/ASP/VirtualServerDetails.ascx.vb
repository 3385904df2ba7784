' Builds the control tree of a virtual server details user control: a panel holding a tab strip
' with a single "Server Settings" tab, a toolbar user control, and a multipage whose only page
' view lays out label and input pairs in table rows. The constructor reads a shared string
' resource once, and FrameworkInitialize hands it to the base before _BuildControlTree runs,
' because the page view inserts a literal drawn from that resource. Builders nest top-down: the
' tree builder calls the panel builder, which calls the tab strip, toolbar and multipage builders,
' and the multipage builder calls the page view builder, which calls one builder per field. Each
' builder stores its new control in the matching field before returning it, so code in the base
' class reaches the controls through those fields. The order of the AddParsedSubObject calls is
' the order in which the children render.
Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_virtualserverdetails_ascx
    Inherits Global.Web.Base.VirtualServerDetails

    ''' <summary>
    ''' Shared by every instance in the application domain. It becomes True once the first
    ''' constructor has read the string resource, so later instances skip the read.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the string resource that the first constructor reads. FrameworkInitialize passes it to
    ''' SetStringResourcePointer for each instance, so the resource-based literal in the tree can be
    ''' resolved.
    ''' </summary>
    Private Shared __stringResource As Object

    Public Sub New()
        MyBase.New()
        ' Fixes the control's app-relative location, so relative paths it resolves are taken
        ' against the .ascx location whichever page hosts it.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/VirtualServerDetails.ascx"
        ' The read happens only on first construction, and every later instance reuses the cached
        ' object. The flag is set after the read, so a read that throws leaves the flag False and
        ' the next constructor tries again.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            ' Casts the request's profile to DefaultProfile. A profile of an incompatible type
            ' throws InvalidCastException here, and a missing profile comes back as Nothing.
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Returning False turns off wiring of handlers by method name, such as Page_Load.
            ' Event handlers for this control must therefore be attached explicitly with Handles
            ' or AddHandler.
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' Casts the running HttpApplication to global_asax. It throws InvalidCastException if
            ' the application instance is of another type.
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim _ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy
        _ctrl = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        ' The field is assigned before any property is set, so the base class's typed reference
        ' points at this proxy. _BuildControlTree adds the proxy as the first child of the
        ' control.
        RadAjaxManager1 = _ctrl
        _ctrl.ID = "RadAjaxManager1"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlTabServerInfo() As Global.Telerik.Web.UI.RadTab
        Dim _ctrl As Global.Telerik.Web.UI.RadTab
        _ctrl = New Global.Telerik.Web.UI.RadTab()
        TabServerInfo = _ctrl
        ' No SkinID is set first, so the default skin for RadTab applies. Properties set after
        ' this call override the skin's values.
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.Text = "Server Settings"
        ' This must equal the ID of the page view built in _BuildControlPageViewServerInformation,
        ' because that match links the tab to the view it shows. Renaming either side breaks the
        ' link.
        _ctrl.PageViewID = "PageViewServerInformation"
        ' The identifier is written through IAttributeAccessor as an attribute named ID, not
        ' through an ID property.
        CType(_ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServerInfo")
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Sub _BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim _tabServerInfo As Global.Telerik.Web.UI.RadTab
        ' The strip holds exactly this one tab. Further tabs would be built and added here in
        ' display order.
        _tabServerInfo = _BuildControlTabServerInfo()
        __ctrl.Add(_tabServerInfo)
    End Sub

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlRadTabStripServerDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim _ctrl As Global.Telerik.Web.UI.RadTabStrip
        _ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStripServerDetails = _ctrl
        ' SkinID is set before ApplyStyleSheetSkin so that the named skin is the one applied.
        ' Settings made afterwards override that skin.
        _ctrl.SkinID = "RadTabStrip"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "RadTabStripServerDetails"
        ' This must equal the ID given to the multipage in _BuildControlRadMultiPageServerDetails.
        ' The string assigned to DynamicTabsTabStrip in _BuildControlTree must also equal this
        ' strip's ID.
        _ctrl.MultiPageID = "RadMultiPageServerDetails"
        ' Index 0 is the only tab. Together with SelectedIndex 0 on the multipage and Selected on
        ' the page view, this makes the first request show the settings view.
        _ctrl.SelectedIndex = 0
        _ctrl.ValidationGroup = "Server"
        ' Fills the strip's own Tabs collection in place rather than returning a new collection.
        _BuildControl__control2(_ctrl.Tabs)
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim _ctrl As interface_base_usercontrols_tabtoolbar_ascx
        _ctrl = New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = _ctrl
        ' InitializeAsUserControl(Page) runs before the ID is set and before the control is parsed
        ' into the panel, so the nested control's own tree is built against the hosting page.
        _ctrl.InitializeAsUserControl(Page)
        _ctrl.ID = "TabToolBar1"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        _ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnabled = _ctrl
        _ctrl.SkinID = "CheckBox"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "CheckBoxEnabled"
        ' Starts checked, so a fresh form shows the server as enabled until other code sets a
        ' stored value.
        _ctrl.Checked = true
        _ctrl.Text = "Enabled"
        ' The tooltip is split across two literals joined by a space character. Keep that space
        ' when editing either half.
        _ctrl.ToolTip = "Enable or disable this server. If it is disabled all the services located in this"& _ 
"" & Global.Microsoft.VisualBasic.ChrW(32) & "server will not be visible in the control panel."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelAffinity() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelAffinity = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelAffinity"
        ' View state is off for this static caption, so its text is rebuilt from here on every
        ' request. Any change made to it at runtime is lost after a postback unless it is
        ' reapplied.
        _ctrl.EnableViewState = false
        _ctrl.Text = "Cores:"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlVirtualServerAffinity() As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim _ctrl As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        _ctrl = New interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        VirtualServerAffinity = _ctrl
        ' Follows the same pattern as the toolbar builder: initialize against the page first, then
        ' assign the ID.
        _ctrl.InitializeAsUserControl(Page)
        _ctrl.ID = "VirtualServerAffinity"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelName = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelName"
        _ctrl.Text = "Name:"
        ' Here Text is set before EnableViewState, unlike the other labels. Both are set before
        ' the control joins the tree, so the order makes no difference.
        _ctrl.EnableViewState = false
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlTextBoxServerName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        _ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxServerName = _ctrl
        _ctrl.SkinID = "TextBox"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "TextBoxServerName"
        ' Limits input to 100 characters in the rendered box.
        _ctrl.MaxLength = 100
        _ctrl.ToolTip = "The name used to identify this server."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelDatacenter() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDatacenter = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelDatacenter"
        _ctrl.EnableViewState = false
        _ctrl.Text = "Datacenter:"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlDropDownListDatacenter() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        _ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListDatacenter = _ctrl
        ' No SkinID is set, so the default skin for this control type is applied.
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "DropDownListDatacenter"
        ' When the list is bound, each item's text comes from the Name member of a data item and
        ' its value from DatacenterId. Both names must match members of the bound objects.
        _ctrl.DataTextField = "Name"
        _ctrl.DataValueField = "DatacenterId"
        _ctrl.ToolTip = "The datacenter where the virtual server is located."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlCheckBoxDisableVirtualServerUser() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        _ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxDisableVirtualServerUser = _ctrl
        _ctrl.SkinID = "CheckBox"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "CheckBoxDisableVirtualServerUser"
        ' Toggling the box posts the form back at once, instead of waiting for the form to be
        ' submitted.
        _ctrl.AutoPostBack = true
        _ctrl.Checked = false
        _ctrl.Text = "Disable virtual server account"
        _ctrl.ToolTip = "Disable the virtual server Windows/Linux user and uses the game's run as configura"& _ 
"tion. This also disables disk and memory quotas."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelMemory() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMemory = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelMemory"
        _ctrl.EnableViewState = false
        _ctrl.Text = "Memory:"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlNumericTextBoxMemory() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        _ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxMemory = _ctrl
        ' Both numeric boxes use the NumericTextBoxMaxInt skin, so any settings kept in that skin
        ' apply to memory and disk space alike.
        _ctrl.SkinID = "NumericTextBoxMaxInt"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "NumericTextBoxMemory"
        ' The tooltip tells users the value is in megabytes and that 0 means no limit; for
        ' example, 2048 would mean two gigabytes. The tooltip text contains bold markup.
        _ctrl.ToolTip = "The memory assigned to the virtual server in <b>MB</b>. Set to 0 for unlimited mem"& _ 
"ory."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelDiskSpace() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDiskSpace = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelDiskSpace"
        _ctrl.EnableViewState = false
        _ctrl.Text = "Disk Space:"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlNumericTextBoxDiskSpace() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        _ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxDiskSpace = _ctrl
        _ctrl.SkinID = "NumericTextBoxMaxInt"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "NumericTextBoxDiskSpace"
        _ctrl.ToolTip = "The disk space assigned to the virtual server in <b>MB</b>. Set to 0 for unlimited "& _ 
"disk space."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelOwnerId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelOwnerId = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelOwnerId"
        _ctrl.EnableViewState = false
        _ctrl.Text = "Owner:"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlUsersServerOwner() As interface_base_usercontrols_objectselection_users_ascx
        Dim _ctrl As interface_base_usercontrols_objectselection_users_ascx
        _ctrl = New interface_base_usercontrols_objectselection_users_ascx()
        UsersServerOwner = _ctrl
        _ctrl.InitializeAsUserControl(Page)
        _ctrl.ID = "UsersServerOwner"
        ' These settings are applied after InitializeAsUserControl and before the control joins
        ' the tree, so they are in place before the selector is used.
        _ctrl.EnableShowAll = false
        _ctrl.ShowCurrentUser = false
        _ctrl.ShowSubAdmins = false
        _ctrl.ShowAdmins = false
        _ctrl.SkipSecurityOnBind = true
        _ctrl.ToolTip = "Asign this virtual server to the specified user. The user will be able to create s"& _ 
"ervices on this virtual server."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelBillingId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingId = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelBillingId"
        _ctrl.Text = "Billing Id:"
        _ctrl.EnableViewState = false
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlTextBoxBillingId() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        _ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxBillingId = _ctrl
        _ctrl.SkinID = "TextBox"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "TextBoxBillingId"
        ' Limits the billing id to 25 characters in the rendered box.
        _ctrl.MaxLength = 25
        _ctrl.ToolTip = "The service's id in your billing software."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlLabelBillingStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Label
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingStatus = _ctrl
        _ctrl.SkinID = "Label"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "LabelBillingStatus"
        _ctrl.Text = "Billing Status:"
        _ctrl.EnableViewState = false
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlDropDownListBillingStatus() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        _ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListBillingStatus = _ctrl
        _ctrl.SkinID = "DropDownList"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "DropDownListBillingStatus"
        ' The two strings name an enum type and the assembly that holds it. Renaming or moving
        ' that type requires updating both strings.
        _ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
        _ctrl.EnumAssembly = "TCAdmin.SDK"
        _ctrl.ToolTip = "The service's status in your billing software."
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim _ctrl As interface_base_usercontrols_recordinformation_ascx
        _ctrl = New interface_base_usercontrols_recordinformation_ascx()
        RecordInformation1 = _ctrl
        ' Built like the other nested user controls: initialized against the page, then given its
        ' ID.
        _ctrl.InitializeAsUserControl(Page)
        _ctrl.ID = "RecordInformation1"
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlPageViewServerInformation() As Global.Telerik.Web.UI.RadPageView
        Dim _ctrl As Global.Telerik.Web.UI.RadPageView
        _ctrl = New Global.Telerik.Web.UI.RadPageView()
        PageViewServerInformation = _ctrl
        _ctrl.SkinID = "RadPageView"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "PageViewServerInformation"
        ' Marked as the selected view so it shows on first load, matching SelectedIndex 0 on the
        ' strip and on the multipage.
        _ctrl.Selected = true
        Dim _checkBoxEnabled As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim _numericTextBoxMemory As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim _labelMemory As Global.TCAdmin.SDK.Web.UI.Label
        Dim _numericTextBoxDiskSpace As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim _labelDiskSpace As Global.TCAdmin.SDK.Web.UI.Label
        Dim _usersServerOwner As interface_base_usercontrols_objectselection_users_ascx
        Dim _labelOwnerId As Global.TCAdmin.SDK.Web.UI.Label
        Dim _textBoxBillingId As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim _labelBillingId As Global.TCAdmin.SDK.Web.UI.Label
        Dim _dropDownListBillingStatus As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim _recordInformation1 As interface_base_usercontrols_recordinformation_ascx
        Dim _labelBillingStatus As Global.TCAdmin.SDK.Web.UI.Label
        Dim _labelAffinity As Global.TCAdmin.SDK.Web.UI.Label
        Dim _virtualServerAffinity As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim _labelName As Global.TCAdmin.SDK.Web.UI.Label
        Dim _textBoxServerName As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim _labelDatacenter As Global.TCAdmin.SDK.Web.UI.Label
        Dim _dropDownListDatacenter As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim _checkBoxDisableVirtualServerUser As Global.TCAdmin.SDK.Web.UI.CheckBox
        ' Children are added through IParserAccessor in render order. The literals placed between
        ' the controls carry the table markup.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(_ctrl,Global.System.Web.UI.IParserAccessor)
        ' The markup before the Enabled checkbox comes from the shared string resource rather than
        ' an inline string. The inline literals that follow expect a value cell to be open at that
        ' point, since the next literal begins by closing a cell and a row.
        __parser.AddParsedSubObject(CreateResourceBasedLiteralControl(986, 343, true))
        _checkBoxEnabled = _BuildControlCheckBoxEnabled()
        __parser.AddParsedSubObject(_checkBoxEnabled)
        ' Each field follows one pattern: close the previous value cell and row, open a row and a
        ' FieldName cell, add the label, then close that cell and open a FieldValue cell for the
        ' input. To remove a field, remove its label, its input and both surrounding literals
        ' together, or the table's tags no longer pair up.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelAffinity = _BuildControlLabelAffinity()
        __parser.AddParsedSubObject(_labelAffinity)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _virtualServerAffinity = _BuildControlVirtualServerAffinity()
        __parser.AddParsedSubObject(_virtualServerAffinity)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelName = _BuildControlLabelName()
        __parser.AddParsedSubObject(_labelName)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _textBoxServerName = _BuildControlTextBoxServerName()
        __parser.AddParsedSubObject(_textBoxServerName)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelDatacenter = _BuildControlLabelDatacenter()
        __parser.AddParsedSubObject(_labelDatacenter)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _dropDownListDatacenter = _BuildControlDropDownListDatacenter()
        __parser.AddParsedSubObject(_dropDownListDatacenter)
        ' This row has an empty FieldName cell because the checkbox shows its own text, so no
        ' separate label is built for it.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _checkBoxDisableVirtualServerUser = _BuildControlCheckBoxDisableVirtualServerUser()
        __parser.AddParsedSubObject(_checkBoxDisableVirtualServerUser)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelMemory = _BuildControlLabelMemory()
        __parser.AddParsedSubObject(_labelMemory)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _numericTextBoxMemory = _BuildControlNumericTextBoxMemory()
        __parser.AddParsedSubObject(_numericTextBoxMemory)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelDiskSpace = _BuildControlLabelDiskSpace()
        __parser.AddParsedSubObject(_labelDiskSpace)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _numericTextBoxDiskSpace = _BuildControlNumericTextBoxDiskSpace()
        __parser.AddParsedSubObject(_numericTextBoxDiskSpace)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelOwnerId = _BuildControlLabelOwnerId()
        __parser.AddParsedSubObject(_labelOwnerId)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _usersServerOwner = _BuildControlUsersServerOwner()
        __parser.AddParsedSubObject(_usersServerOwner)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelBillingId = _BuildControlLabelBillingId()
        __parser.AddParsedSubObject(_labelBillingId)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _textBoxBillingId = _BuildControlTextBoxBillingId()
        __parser.AddParsedSubObject(_textBoxBillingId)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        _labelBillingStatus = _BuildControlLabelBillingStatus()
        __parser.AddParsedSubObject(_labelBillingStatus)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        _dropDownListBillingStatus = _BuildControlDropDownListBillingStatus()
        __parser.AddParsedSubObject(_dropDownListBillingStatus)
        ' Closes the billing status row and places the record information control between rows
        ' rather than inside a cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        _recordInformation1 = _BuildControlRecordInformation1()
        __parser.AddParsedSubObject(_recordInformation1)
        ' Adds a spacer row spanning both columns, then closes the table, which ends the page
        ' view's markup.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlRadMultiPageServerDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim _ctrl As Global.Telerik.Web.UI.RadMultiPage
        _ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPageServerDetails = _ctrl
        _ctrl.SkinID = "RadMultiPage"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "RadMultiPageServerDetails"
        ' SelectedIndex 0 points at the single page view, the one the tab names through
        ' PageViewID.
        _ctrl.SelectedIndex = 0
        Dim _pageViewServerInformation As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(_ctrl,Global.System.Web.UI.IParserAccessor)
        ' The whitespace literals around the page view only shape the rendered markup. The page
        ' view is the multipage's only control child.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        _pageViewServerInformation = _BuildControlPageViewServerInformation()
        __parser.AddParsedSubObject(_pageViewServerInformation)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Function _BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim _ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        _ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = _ctrl
        _ctrl.SkinID = "Panel"
        _ctrl.ApplyStyleSheetSkin(Page)
        _ctrl.ID = "PanelContainer"
        ' Set after skinning and before any child is added, like the other property assignments in
        ' these builders.
        _ctrl.IsHeaderContainer = true
        Dim _radTabStripServerDetails As Global.Telerik.Web.UI.RadTabStrip
        Dim _tabToolBar1 As interface_base_usercontrols_tabtoolbar_ascx
        Dim _radMultiPageServerDetails As Global.Telerik.Web.UI.RadMultiPage
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(_ctrl,Global.System.Web.UI.IParserAccessor)
        ' The tab strip and toolbar share one div, and the multipage sits in a second div after
        ' it, so the tabs render above the page content.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        _radTabStripServerDetails = _BuildControlRadTabStripServerDetails()
        __parser.AddParsedSubObject(_radTabStripServerDetails)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        _tabToolBar1 = _BuildControlTabToolBar1()
        __parser.AddParsedSubObject(_tabToolBar1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        _radMultiPageServerDetails = _BuildControlRadMultiPageServerDetails()
        __parser.AddParsedSubObject(_radMultiPageServerDetails)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return _ctrl
    End Function

    '''<summary>
    '''Control Builder Method.
    '''</summary>
    '''<remarks>
    '''Do not call this method.
    '''</remarks>
    Private Sub _BuildControlTree(ByVal __ctrl As interface_base_usercontrols_virtualserverdetails_ascx)
        ' Both strings are set on the instance before any child is built. DynamicTabsTabStrip
        ' names the tab strip by its ID, so it must change whenever that ID changes.
        __ctrl.DynamicTabsType = "VirtualServerDetails"
        __ctrl.DynamicTabsTabStrip = "RadTabStripServerDetails"
        Dim _radAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = _BuildControlRadAjaxManager1()
        Dim _panelContainer As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        ' The AJAX manager proxy is the first child, followed by a newline literal and then the
        ' panel that holds everything else.
        __parser.AddParsedSubObject(_radAjaxManager1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        _panelContainer = _BuildControlPanelContainer()
        __parser.AddParsedSubObject(_panelContainer)
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first, then the resource pointer is set, and only then is the
        ' tree built. If the tree were built before the pointer was set, the resource-based
        ' literal in the page view would have no source to draw from.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        _BuildControlTree(Me)
    End Sub
End Class
End Namespace
