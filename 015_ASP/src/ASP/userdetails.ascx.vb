Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' Builds this user control's tree in code. An AJAX proxy comes first, then a container panel
    ''' holding the tab strip, the tab toolbar, and a multipage with two views: user information and
    ''' profile. The class declares no event handlers. Behaviour comes from Web.Base.UserDetails,
    ''' and each builder stores its control in a field that class provides.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class interface_base_usercontrols_userdetails_ascx
        Inherits Global.Web.Base.UserDetails

        ''' <summary>
        ''' Shared by every instance in the application domain, and nothing in this class sets it
        ''' back to False. It turns True only after stringResource has been assigned, so a True
        ''' value means the resource field has been written at least once.
        ''' </summary>
        Private Shared initialized As Boolean
        ''' <summary>
        ''' Held as a plain Object and never inspected in this class. Its only reader is
        ''' FrameworkInitialize, which passes it to SetStringResourcePointer with offset 0. One
        ''' value serves every instance, so each control tree built in the domain takes its
        ''' resource-based markup from the same source.
        ''' </summary>
        Private Shared stringResource As Object

        ''' <summary>
        ''' Construction and tree building are separate steps. This constructor only sets the
        ''' virtual path and loads the shared resource, and the control tree is not built until
        ''' FrameworkInitialize runs. FrameworkInitialize reads stringResource, so the load here
        ''' must already have happened before any tree is built.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Sub New()
            ' ASP.NET resolves "~" and relative URLs inside this control against this path, so it
            ' has to stay the location of the .ascx file.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserDetails.ascx"
            ' The flag and resource are Shared, so only the first instance constructed in the
            ' application domain reads the resource. Every later instance and request reuses it.
            ' No lock guards the check, so two instances constructed at the same moment can each
            ' make the read.
            If Not initialized Then
                ' If ReadStringResource throws, the exception leaves the constructor before the
                ' flag is set. initialized then stays False, and the next instance constructed
                ' tries the read again rather than running with an unread resource.
                stringResource = Me.ReadStringResource()
                initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Reads Context.Profile on every access and caches nothing, so each use sees the profile
        ''' of the context the control is currently running in. The only thing added on top of the
        ''' context is the typed cast.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' The cast throws InvalidCastException when the request's profile is not a
                ' DefaultProfile, for example when a profile class of its own is configured. A
                ' null profile comes back as Nothing.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off automatic wiring of Page_Load-style handlers by name. Handlers
        ''' for this control have to be attached with Handles or AddHandler.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Like Profile, this reads the context on each access instead of keeping a reference, so
        ''' each call returns the application object of the current context.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' The cast throws InvalidCastException if the running application object is not
                ' global_asax. A null instance comes back as Nothing.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        ''' <summary>
        ''' Innermost step of the AJAX configuration chain. BuildControlRadAjaxManager1 calls
        ''' BuildAjaxSettings, which calls BuildAjaxSetting, which calls BuildAjaxUpdatedControls,
        ''' which calls this. The result is one setting holding one updated control. For example, a
        ''' change in DropDownListUserType triggers a partial request, and its response re-renders
        ''' RadMultiPageUserDetails with everything inside it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildAjaxUpdatedControl() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            ' This must equal the multipage ID set in BuildControlRadMultiPageUserDetails. The two
            ' are tied only by this string, so a rename that misses one side still compiles.
            updatedControl.ControlID = "RadMultiPageUserDetails"
            Return updatedControl
        End Function

        ''' <summary>
        ''' Appends to the collection owned by the setting that BuildAjaxSetting passes in, so
        ''' nothing has to be copied back. Adding a second AjaxUpdatedControl here would widen the
        ''' set of controls refreshed by the same trigger.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildAjaxUpdatedControls(ctrl As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = BuildAjaxUpdatedControl()
            ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Pairs the trigger with its targets. AjaxControlID is matched by ID string, the same way
        ''' as the updated control's ControlID. The drop-down built by
        ''' BuildControlDropDownListUserType must therefore keep the ID DropDownListUserType for the
        ''' partial update to fire.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' A change in the user type drop-down comes back as an AJAX request, and the only
            ' control listed for refresh is RadMultiPageUserDetails. Both page views sit inside
            ' it, so every field on both tabs is re-rendered after a user type change, not just
            ' the role list.
            setting.AjaxControlID = "DropDownListUserType"
            ' The updated controls are written straight into setting.UpdatedControls before
            ' BuildAjaxSettings adds the setting itself to the proxy.
            BuildAjaxUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Adds one setting to the proxy's collection, and it is the only AJAX trigger declared in
        ''' this control. Postbacks from any other control inside it get no partial-update setting
        ''' from this proxy.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildAjaxSettings(ctrl As AjaxSettingsCollection)
            Dim setting As AjaxSetting = BuildAjaxSetting()
            ctrl.Add(setting)
        End Sub

        <DebuggerNonUserCode>
        Private Function BuildControlRadAjaxManager1() As RadAjaxManagerProxy
            ' RadAjaxManagerProxy does not do AJAX work on its own. It adds its settings to the
            ' single RadAjaxManager that the hosting page must already contain.
            Dim proxy As New RadAjaxManagerProxy()
            ' Each builder stores the new control in the inherited field before configuring it.
            ' Code in Web.Base.UserDetails reaches the control through that field, and the field
            ' holds the same instance that is placed in the tree.
            RadAjaxManager1 = proxy
            proxy.ID = "RadAjaxManager1"
            ' All settings are in place before the proxy is returned and added to the tree in
            ' BuildControlTree, so the proxy never sits in the tree half configured.
            BuildAjaxSettings(proxy.AjaxSettings)
            Return proxy
        End Function

        ''' <summary>
        ''' Builds the first tab, at index 0 of the strip. Unlike the tab strip, it gets no SkinID
        ''' before ApplyStyleSheetSkin. Text and PageViewID are set after the skin call, so the
        ''' values written here override any that the skin sets.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTabUserInfo() As RadTab
            Dim tab As New RadTab()
            TabUserInfo = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            ' The tab's ID goes in through the attribute accessor, the way a markup attribute is
            ' applied, not through an ID property.
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabUserInfo")
            tab.Text = "User Information"
            ' Must equal the ID given in BuildControlPageViewUserInformation. A tab whose
            ' PageViewID names no page view in RadMultiPageUserDetails has nothing to switch to.
            tab.PageViewID = "PageViewUserInformation"
            Return tab
        End Function

        ''' <summary>
        ''' Builds the second tab, at index 1 of the strip. Its position matches PageViewProfile,
        ''' the second page view added to the multipage, and its PageViewID names that view
        ''' directly.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTabProfile() As RadTab
            Dim tab As New RadTab()
            TabProfile = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabProfile")
            tab.PageViewID = "PageViewProfile"
            tab.Text = "Profile"
            ' Selected is set last, after the text, and TabUserInfo does not set it, so this is
            ' the only tab in the strip that carries the flag itself.
            tab.Selected = True
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildTabs(ctrl As RadTabCollection)
            Dim userInfoTab As RadTab = BuildControlTabUserInfo()
            ctrl.Add(userInfoTab)
            Dim profileTab As RadTab = BuildControlTabProfile()
            ctrl.Add(profileTab)
        End Sub

        <DebuggerNonUserCode>
        Private Function BuildControlRadTabStripUserDetails() As RadTabStrip
            ' The strip is stored in RadTabStripUserDetails before any property is set.
            ' BuildControlTree also names this strip by its ID string through DynamicTabsTabStrip,
            ' so the ID assigned below is referred to from two places.
            Dim tabStrip As New RadTabStrip()
            RadTabStripUserDetails = tabStrip
            ' SkinID must be set before ApplyStyleSheetSkin, which copies the named
            ' stylesheet-theme skin onto the control. Properties assigned after that call override
            ' anything the skin sets. Every skinned control below follows the same order: SkinID,
            ' skin, then ID and other properties.
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripUserDetails"
            ' Tabs and page views are linked only by strings. MultiPageID must equal the
            ' multipage's ID, and each tab's PageViewID must equal the ID of a page view inside
            ' that multipage.
            tabStrip.MultiPageID = "RadMultiPageUserDetails"
            tabStrip.SelectedIndex = 0
            ' Tabs go into the strip's own Tabs collection, after the skin has been applied and
            ' after the ID and MultiPageID have been set.
            BuildTabs(tabStrip.Tabs)
            Return tabStrip
        End Function

        ''' <summary>
        ''' Creates the child tab toolbar. BuildControlPanelContainer places it right after the tab
        ''' strip, inside the same literal div, so both sit above the multipage.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            ' The inherited TabToolBar1 field is set before the toolbar is initialized, so the
            ' field already refers to this toolbar while the toolbar's own children are being
            ' built.
            TabToolBar1 = toolBar
            ' A user control created with New has none of its own children until
            ' InitializeAsUserControl initializes it against the page. Without this call, the
            ' toolbar's own control tree is never built.
            toolBar.InitializeAsUserControl(Me.Page)
            ' The ID is assigned after InitializeAsUserControl has built the toolbar's children,
            ' and before the toolbar joins this control's tree in BuildControlPanelContainer.
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        ''' <summary>
        ''' First of the caption labels. Nearly every FieldName caption in both page views is built
        ''' the same way: SkinID Label, the page's skin, the ID, fixed Text, then EnableViewState
        ''' False. The shape repeats for user name, user type, role, password, status, billing id,
        ''' billing status, last login and each profile caption.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlLabelOwnerId() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelOwnerId = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelOwnerId"
            label.Text = "Parent User:"
            ' Caption labels turn view state off because their text is fixed here and rebuilt on
            ' every request. Text assigned to them at run time would be lost on the next postback.
            ' Display labels and input fields leave view state on, so values set in code persist.
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Name cell of the parent user row. HtmlTableCell built with the tag name td renders as a
        ''' td element. The class attribute is set through IAttributeAccessor, so it is written
        ''' verbatim into the tag. The two literals only add line breaks and indentation around the
        ''' caption label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildParentUserNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            ' Children added through IParserAccessor render in the order they are added, so the
            ' leading literal, the label and the trailing literal appear in that sequence inside
            ' the td.
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelOwnerId()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Display half of the parent user row. It gets a skin and an ID but no Text and no
        ''' tooltip. Whatever it shows has to be assigned by other code before it is made visible.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlLabelOwnerIdDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelOwnerIdDisplay = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelOwnerIdDisplay"
            ' The owner display label and the owner link both start hidden. The parent user row
            ' shows only its caption until one of them is made visible.
            label.Visible = False
            Return label
        End Function

        ''' <summary>
        ''' Alternative display for the parent user. Neither Text nor NavigateUrl is assigned while
        ''' the tree is built, so both keep their defaults until code outside this class sets them.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlHyperLinkOwnerIdDisplay() As TCAdmin.SDK.Web.UI.HyperLink
            Dim link As New TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkOwnerIdDisplay = link
            link.SkinID = "HyperLink"
            link.ApplyStyleSheetSkin(Me.Page)
            link.ID = "HyperLinkOwnerIdDisplay"
            link.Visible = False
            link.ToolTip = "The id of this user's parent. The parent user has full control over its children."
            Return link
        End Function

        ''' <summary>
        ''' Puts the display label and the hyperlink in one panel, label first. The PanelOwnerId
        ''' field gives a single handle for showing or hiding the pair together.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlPanelOwnerId() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelOwnerId = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelOwnerId"
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelOwnerIdDisplay()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Dim link As TCAdmin.SDK.Web.UI.HyperLink = BuildControlHyperLinkOwnerIdDisplay()
            ' No literal follows the link, so the panel's content ends directly after the
            ' hyperlink's markup. The closing whitespace in the value cell comes from
            ' BuildParentUserValueCell.
            parser.AddParsedSubObject(link)
            Return panel
        End Function

        ''' <summary>
        ''' Value cell of the parent user row. It holds only PanelOwnerId, between two whitespace
        ''' literals.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildParentUserValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim panel As TCAdmin.SDK.Web.UI.Panel = BuildControlPanelOwnerId()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Fills the row with two cells, name then value, to match the two-column layout that the
        ''' spacer rows' colspan assumes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildParentUserCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildParentUserNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildParentUserValueCell()
            ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Because TRParentUser holds the row itself, setting its Visible hides the caption cell
        ''' and the owner panel together. PanelOwnerId hides only the value side.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTRParentUser() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRParentUser = row
            row.ID = "TRParentUser"
            BuildParentUserCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelUserName() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelUserName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelUserName"
            label.Text = "User Name:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Editable user name field. The ID is assigned before the two skin IDs. This is the only
        ''' TextBoxLabel in the control that turns theming off; the profile TextBoxLabels leave
        ''' EnableTheming at its default.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxLabelUserName() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxLabelUserName = textBox
            textBox.ID = "TextBoxLabelUserName"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            ' Limits the user name to 25 characters, against 100 for the profile name fields.
            textBox.MaxLength = 25
            ' TextBoxLabel takes its look from LabelSkinID and TextBoxSkinID, and none of the
            ' TextBoxLabel builders call ApplyStyleSheetSkin. With EnableTheming False, a page
            ' theme's skin is not applied to it either.
            textBox.EnableTheming = False
            textBox.ToolTip = "The id used to identify the user.  Should consist of alfanumerical characters only."
            Return textBox
        End Function

        ''' <summary>
        ''' Required check for the user name. It sits in the Validator div right after
        ''' TextBoxLabelUserName, inside the literal user name row that
        ''' BuildControlPageViewUserInformation writes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRequiredFieldValidatorUserName() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim validator As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorUserName = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RequiredFieldValidatorUserName"
            ' Dynamic display reserves no space on the page while the input is valid and inserts
            ' the message only when the check fails, so an empty Validator div does not shift the
            ' layout.
            validator.Display = WebControls.ValidatorDisplay.Dynamic
            ' ControlToValidate is resolved by ID within the validator's naming container. It must
            ' match the text box's ID string exactly, and the two must stay in the same naming
            ' container.
            validator.ControlToValidate = "TextBoxLabelUserName"
            ' Every validator in this control uses the group "User". They run only for a postback
            ' from a control in that group or for an explicit Page.Validate("User").
            validator.ValidationGroup = "User"
            validator.ErrorMessage = ""
            ' When this check fails, focus moves to the user name box, so the user lands on the
            ' field that needs correcting.
            validator.SetFocusOnError = True
            Return validator
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelUserType() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelUserType = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelUserType"
            label.Text = "User Type:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildUserTypeNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelUserType()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' The user type list is the only control in this file with AutoPostBack, so it is the only
        ''' one whose change triggers a round trip by itself. It is also the AjaxControlID of the
        ''' single AJAX setting built in BuildAjaxSetting.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlDropDownListUserType() As TCAdmin.SDK.Web.UI.DropDownList
            Dim list As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListUserType = list
            list.SkinID = "DropDownList"
            list.ApplyStyleSheetSkin(Me.Page)
            list.ID = "DropDownListUserType"
            ' AutoPostBack sends each selection change to the server at once. The AJAX proxy turns
            ' that into a partial request that refreshes RadMultiPageUserDetails.
            list.AutoPostBack = True
            ' The enum and its assembly are named by strings, so renaming or moving the enum is
            ' not caught at compile time.
            list.EnumType = "TCAdmin.SDK.Resources.Objects.UserType"
            list.EnumAssembly = "TCAdmin.SDK"
            list.ToolTip = "Users can be administrators, sub administrators and users depending on the parent's permissions."
            Return list
        End Function

        ''' <summary>
        ''' Label shown in place of DropDownListUserType, sharing PanelUserType with it. It starts
        ''' hidden and gets no Text here, so while it stays hidden the list is what the user type
        ''' row shows.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlLabelUserTypeDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelUserTypeDisplay = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelUserTypeDisplay"
            label.Visible = False
            label.ToolTip = "Users can be administrators, sub administrators and users depending on the parent's permissions."
            Return label
        End Function

        ''' <summary>
        ''' Putting both controls in one panel gives PanelUserType a single handle for the value
        ''' area of the row. TRUserType, by contrast, also covers the caption.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlPanelUserType() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelUserType = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelUserType"
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Dim list As TCAdmin.SDK.Web.UI.DropDownList = BuildControlDropDownListUserType()
            parser.AddParsedSubObject(list)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelUserTypeDisplay()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function BuildUserTypeValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim panel As TCAdmin.SDK.Web.UI.Panel = BuildControlPanelUserType()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildUserTypeCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildUserTypeNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildUserTypeValueCell()
            ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Server-side row for user type. It is stored in TRUserType so it can be hidden as a unit,
        ''' like TRParentUser.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTRUserType() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRUserType = row
            row.ID = "TRUserType"
            BuildUserTypeCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelRole() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelRole = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelRole"
            label.Text = "Role:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildRoleNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelRole()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' No items, data source, data fields or AutoPostBack are set here, so the role list starts
        ''' empty and a change in it is posted only with the next submit. Other code has to fill it.
        ''' Because it sits inside RadMultiPageUserDetails, the user type partial update re-renders
        ''' it with whatever that code supplies.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlDropDownListRole() As TCAdmin.SDK.Web.UI.DropDownList
            Dim list As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListRole = list
            list.SkinID = "DropDownList"
            list.ApplyStyleSheetSkin(Me.Page)
            list.ID = "DropDownListRole"
            list.ToolTip = "The role determines what the user has access to. The roles shown depend on the user type selected."
            Return list
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlRequiredFieldValidatorDropDownListRole() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim validator As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorDropDownListRole = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RequiredFieldValidatorDropDownListRole"
            validator.Display = WebControls.ValidatorDisplay.Dynamic
            ' With the default empty InitialValue, this fails when the role list has no items or
            ' the selected item's value is empty. No role items are added when the list is built,
            ' so an unfilled list keeps the "User" group from passing.
            validator.ControlToValidate = "DropDownListRole"
            validator.ValidationGroup = "User"
            validator.ErrorMessage = "The role is required."
            validator.SetFocusOnError = True
            Return validator
        End Function

        ''' <summary>
        ''' Of the value cells built as HtmlTableCell controls, this is the only one that holds both
        ''' an input and its validator. The other cells hold a panel, a single input or a label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildRoleValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim list As TCAdmin.SDK.Web.UI.DropDownList = BuildControlDropDownListRole()
            parser.AddParsedSubObject(list)
            ' The Validator div opens in this literal and closes in the one after the validator.
            ' Edit the two literals together.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">" & vbCrLf & "                            "))
            Dim validator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = BuildControlRequiredFieldValidatorDropDownListRole()
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildRoleCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildRoleNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildRoleValueCell()
            ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Role row as a server-side HtmlTableRow. Hiding TRRole takes its caption, the list and
        ''' the role validator out of rendering together.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTRRole() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRRole = row
            row.ID = "TRRole"
            BuildRoleCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelPassword() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelPassword = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelPassword"
            label.Text = "Password:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Password input. It is a plain skinned TextBox rather than a TextBoxLabel, so it goes
        ''' through SkinID and ApplyStyleSheetSkin like the other skinned inputs.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxPassword() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxPassword = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxPassword"
            ' In password mode the text box does not write its current value back into the HTML.
            ' After any postback that re-renders it, including the user type refresh, the box
            ' shows empty. While the required validator in the "User" group is active, the
            ' password has to be typed again before that group passes.
            textBox.TextMode = WebControls.TextBoxMode.Password
            textBox.MaxLength = 50
            textBox.ToolTip = "The password used to login in to the control panel and to the integrated FTP server."
            Return textBox
        End Function

        ''' <summary>
        ''' Required check for the password, inside the literal password row. That row has no
        ''' server-side object, so there is no row-level switch for this validator. Only the
        ''' validator or the text box itself can be changed.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRequiredFieldValidatorPassword() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim validator As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorPassword = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RequiredFieldValidatorPassword"
            validator.Display = WebControls.ValidatorDisplay.Dynamic
            validator.ControlToValidate = "TextBoxPassword"
            validator.ValidationGroup = "User"
            validator.ErrorMessage = ""
            validator.SetFocusOnError = True
            Return validator
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelStatus() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelStatus = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelStatus"
            label.Text = "Status:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Status list with no AutoPostBack, so a new choice reaches the server only with the next
        ''' submit. It is not an AJAX trigger and does not refresh the role list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlDropDownListStatus() As TCAdmin.SDK.Web.UI.DropDownList
            Dim list As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListStatus = list
            list.SkinID = "DropDownList"
            list.ApplyStyleSheetSkin(Me.Page)
            list.ID = "DropDownListStatus"
            ' Same string-named enum lookup as the user type list; an enum rename is not caught at
            ' compile time.
            list.EnumType = "TCAdmin.SDK.Resources.Objects.UserStatus"
            list.EnumAssembly = "TCAdmin.SDK"
            list.ToolTip = "Suspended users can't log in to the control panel or integrated FTP server."
            Return list
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelBillingId() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelBillingId = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelBillingId"
            label.Text = "Billing Id:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildBillingIdNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelBillingId()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Billing id input with no validator attached. As far as this control's checks go, any
        ''' value, including an empty box, passes the User group.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxBillingId() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxBillingId = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxBillingId"
            textBox.MaxLength = 25
            textBox.ToolTip = "The user's id in your billing software."
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildBillingIdValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = BuildControlTextBoxBillingId()
            parser.AddParsedSubObject(textBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildBillingIdCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildBillingIdNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildBillingIdValueCell()
            ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Billing id row as a server-side HtmlTableRow, held in TRBillingId, so the billing fields
        ''' can be hidden row by row.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTRBillingId() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRBillingId = row
            row.ID = "TRBillingId"
            BuildBillingIdCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelBillingStatus() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelBillingStatus = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelBillingStatus"
            label.Text = "Billing Status:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildBillingStatusNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelBillingStatus()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Billing status list, built like the status list: enum named by string, no AutoPostBack
        ''' and no validator.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlDropDownListBillingStatus() As TCAdmin.SDK.Web.UI.DropDownList
            Dim list As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListBillingStatus = list
            list.SkinID = "DropDownList"
            list.ApplyStyleSheetSkin(Me.Page)
            list.ID = "DropDownListBillingStatus"
            ' Same string-named enum lookup as the user type list; an enum rename is not caught at
            ' compile time.
            list.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
            list.EnumAssembly = "TCAdmin.SDK"
            list.ToolTip = "The user's status in your billing software."
            Return list
        End Function

        <DebuggerNonUserCode>
        Private Function BuildBillingStatusValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim list As TCAdmin.SDK.Web.UI.DropDownList = BuildControlDropDownListBillingStatus()
            parser.AddParsedSubObject(list)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildBillingStatusCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildBillingStatusNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildBillingStatusValueCell()
            ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode>
        Private Function BuildControlTRBillingStatus() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRBillingStatus = row
            row.ID = "TRBillingStatus"
            BuildBillingStatusCells(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' The demo mode name cell is empty on purpose; the check box carries its own text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildDemoModeNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Demo mode check box. Its caption is its own Text, which is why the name cell beside it
        ''' is left empty. No AutoPostBack is set, so toggling it takes effect on the server only at
        ''' the next submit.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlCheckBoxDemoMode() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxDemoMode = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxDemoMode"
            checkBox.Text = "Demo mode"
            checkBox.ToolTip = "Enable demo mode for this user."
            Return checkBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildDemoModeValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox = BuildControlCheckBoxDemoMode()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildDemoModeCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildDemoModeNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildDemoModeValueCell()
            ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Demo mode row, reachable through TRDemoMode, so the whole row can be hidden at once.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTRDemoMode() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRDemoMode = row
            row.ID = "TRDemoMode"
            BuildDemoModeCells(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Caption for the last login row on the first tab, which is a literal row. The profile tab
        ''' has its own caption, LabelLastLoginProfile, with the same text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlLabelLastLogin() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelLastLogin = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLastLogin"
            label.Text = "Last Login:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelLastLoginDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelLastLoginDisplay = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLastLoginDisplay"
            ' Starts hidden, so the last login row on the first tab shows only its caption until
            ' this label is made visible.
            label.Visible = False
            label.ToolTip = "The last time this user logged in to the control panel."
            Return label
        End Function

        ''' <summary>
        ''' Holds only LabelLastLoginDisplay. PanelLastLogin gives the value area its own handle
        ''' inside the literal last login row, which has no server-side row object.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlPanelLastLogin() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelLastLogin = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelLastLogin"
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelLastLoginDisplay()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            ' Like the toolbar, this child user control only builds its own controls once
            ' InitializeAsUserControl runs on the next line.
            Dim recordInformation As New interface_base_usercontrols_recordinformation_ascx()
            RecordInformation1 = recordInformation
            recordInformation.InitializeAsUserControl(Me.Page)
            recordInformation.ID = "RecordInformation1"
            Return recordInformation
        End Function

        ''' <summary>
        ''' Builds the first page view. In order, it renders a spacer row, TRParentUser, the literal
        ''' user name row, TRUserType, TRRole, the literal password row, the literal status row,
        ''' TRBillingId, TRBillingStatus, TRDemoMode, the literal last login row,
        ''' RecordInformation1, and a closing spacer. Six of those rows are server-side rows and
        ''' four are hand-written literals.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlPageViewUserInformation() As RadPageView
            Dim pageView As New RadPageView()
            PageViewUserInformation = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewUserInformation"
            pageView.Selected = True
            Dim parser As IParserAccessor = pageView
            ' The table opens here and closes in the last literal of this method. HtmlTableRow
            ' controls are placed between literal rows, so every row, whether literal or control,
            ' keeps to two cells, with spacers spanning two columns.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim parentUserRow As HtmlTableRow = BuildControlTRParentUser()
            parser.AddParsedSubObject(parentUserRow)
            ' Opens the user name row and its name cell as literal markup. The row is closed by
            ' the literal after the validator, so the caption, the text box and the validator
            ' share one hand-written row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim userNameLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelUserName()
            parser.AddParsedSubObject(userNameLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim userNameTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxLabelUserName()
            parser.AddParsedSubObject(userNameTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">" & vbCrLf & "                            "))
            Dim userNameValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = BuildControlRequiredFieldValidatorUserName()
            parser.AddParsedSubObject(userNameValidator)
            ' Closes the Validator div, the value cell and the user name row in one string, then
            ' leaves the indentation for TRUserType.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim userTypeRow As HtmlTableRow = BuildControlTRUserType()
            parser.AddParsedSubObject(userTypeRow)
            ' Only whitespace separates these two server-side rows, because TRUserType and TRRole
            ' render their own tr tags.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim roleRow As HtmlTableRow = BuildControlTRRole()
            parser.AddParsedSubObject(roleRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim passwordLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelPassword()
            parser.AddParsedSubObject(passwordLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim passwordTextBox As TCAdmin.SDK.Web.UI.TextBox = BuildControlTextBoxPassword()
            parser.AddParsedSubObject(passwordTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">" & vbCrLf & "                            "))
            Dim passwordValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = BuildControlRequiredFieldValidatorPassword()
            parser.AddParsedSubObject(passwordValidator)
            ' This single literal closes the password row and opens the status row, so the two
            ' hand-written rows are joined in one string. Changing either row means editing this
            ' literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim statusLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelStatus()
            parser.AddParsedSubObject(statusLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim statusList As TCAdmin.SDK.Web.UI.DropDownList = BuildControlDropDownListStatus()
            parser.AddParsedSubObject(statusList)
            ' Closes the status row. The next three rows are server-side rows, separated only by
            ' whitespace literals.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim billingIdRow As HtmlTableRow = BuildControlTRBillingId()
            parser.AddParsedSubObject(billingIdRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim billingStatusRow As HtmlTableRow = BuildControlTRBillingStatus()
            parser.AddParsedSubObject(billingStatusRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim demoModeRow As HtmlTableRow = BuildControlTRDemoMode()
            parser.AddParsedSubObject(demoModeRow)
            ' Opens the literal last login row, whose value cell will hold PanelLastLogin.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim lastLoginLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelLastLogin()
            parser.AddParsedSubObject(lastLoginLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim lastLoginPanel As TCAdmin.SDK.Web.UI.Panel = BuildControlPanelLastLogin()
            parser.AddParsedSubObject(lastLoginPanel)
            ' Closes the last login row before RecordInformation1 is added.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            ' This control is added straight into the table, between a closing </tr> and the
            ' spacer row. Whatever it renders lands at row level, so it has to produce table rows
            ' to keep the table markup valid.
            Dim recordInformation As interface_base_usercontrols_recordinformation_ascx = BuildControlRecordInformation1()
            parser.AddParsedSubObject(recordInformation)
            ' Final spacer row and closing table tag. Together with the first literal of this
            ' method, it brackets every row of the first tab.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return pageView
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelFirstName() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelFirstName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelFirstName"
            label.Text = "First Name:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Profile text fields are TextBoxLabel controls with no ApplyStyleSheetSkin call. Unlike
        ''' TextBoxLabelUserName, they leave EnableTheming at its default. Each sets its ID first,
        ''' then the two skin IDs, then MaxLength, and the name fields have no validator.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxFirstName() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxFirstName = textBox
            textBox.ID = "TextBoxFirstName"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 100
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelLastName() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelLastName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLastName"
            label.Text = "Last Name:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxLastName() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxLastName = textBox
            textBox.ID = "TextBoxLastName"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 100
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelAddress() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelAddress = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelAddress"
            label.Text = "Address:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' First of three address lines, each limited to 255 characters. Only this one has a
        ''' caption. The cells to the left of Address2 and Address3 are empty FieldName cells
        ''' written into the literals.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxAddress1() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxAddress1 = textBox
            textBox.ID = "TextBoxAddress1"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 255
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxAddress2() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxAddress2 = textBox
            textBox.ID = "TextBoxAddress2"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 255
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxAddress3() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxAddress3 = textBox
            textBox.ID = "TextBoxAddress3"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 255
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelCity() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelCity = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelCity"
            label.Text = "City:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxCity() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxCity = textBox
            textBox.ID = "TextBoxCity"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 50
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelState() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelState = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelState"
            label.Text = "State:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxState() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxState = textBox
            textBox.ID = "TextBoxState"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 50
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelCountry() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelCountry = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelCountry"
            label.Text = "Country:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlDropDownListCountry() As TCAdmin.SDK.Web.UI.DropDownList
            Dim list As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListCountry = list
            list.SkinID = "DropDownList"
            list.ApplyStyleSheetSkin(Me.Page)
            list.ID = "DropDownListCountry"
            ' country_id and display_name are looked up by name on each bound row. A source with
            ' other column names fails at bind time, not at compile time. No items are added here,
            ' so the list is empty until it is bound.
            list.DataValueField = "country_id"
            list.DataTextField = "display_name"
            Return list
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelZipCode() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelZipCode = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelZipCode"
            label.Text = "Zip Code:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Zip code field. At 14 characters it has the smallest MaxLength of any input in this
        ''' control.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxZipCode() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxZipCode = textBox
            textBox.ID = "TextBoxZipCode"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 14
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelHomePhone() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelHomePhone = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelHomePhone"
            label.Text = "Home Phone:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' The home and mobile phone fields share the same 25-character limit, and no validator
        ''' checks their format.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxHomePhone() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxHomePhone = textBox
            textBox.ID = "TextBoxHomePhone"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 25
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelMobilePhone() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelMobilePhone = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelMobilePhone"
            label.Text = "Mobile Phone:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxMobilePhone() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxMobilePhone = textBox
            textBox.ID = "TextBoxMobilePhone"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 25
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelPrimaryEmail() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelPrimaryEmail = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelPrimaryEmail"
            label.Text = "Primary Email:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Primary email field. The only validator pointed at it is
        ''' RegularExpressionValidatorEmail1Valid, and it has no required check.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxPrimaryEmail() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxPrimaryEmail = textBox
            textBox.ID = "TextBoxPrimaryEmail"
            textBox.LabelSkinID = "Label"
            textBox.TextBoxSkinID = "TextBox"
            textBox.MaxLength = 100
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlRegularExpressionValidatorEmail1Valid() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
            Dim validator As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
            RegularExpressionValidatorEmail1Valid = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RegularExpressionValidatorEmail1Valid"
            validator.Display = WebControls.ValidatorDisplay.Dynamic
            validator.ErrorMessage = "The e-mail address is not valid."
            ' The pattern reads as a local part of word characters, dots, hyphens and plus signs;
            ' an @; one domain label of ASCII letters, digits and hyphens; any number of further
            ' dotted labels of that kind; then one or two final dotted labels of 2 to 10 ASCII
            ' letters. So a domain with no dot fails, and so does a last label of one letter or a
            ' last label containing a digit.
            validator.ValidationExpression = "^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$"
            ' An empty text box is not checked against the pattern, so the primary address may be
            ' left blank. The browser runs the pattern with JavaScript rules, where \w covers only
            ' ASCII letters, digits and underscore. The server's .NET \w also matches non-ASCII
            ' letters, so the two checks can disagree on an accented local part.
            validator.ControlToValidate = "TextBoxPrimaryEmail"
            ' The email checks join the same User group as the user name, role and password checks
            ' on the first tab. Validating that group covers fields on both page views.
            validator.ValidationGroup = "User"
            validator.SetFocusOnError = True
            Return validator
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelSecondaryEmail() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSecondaryEmail = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSecondaryEmail"
            label.Text = "Secondary Email:"
            label.EnableViewState = False
            Return label
        End Function

        ''' <summary>
        ''' Same settings as the primary email field. Here MaxLength is assigned before
        ''' TextBoxSkinID, and with no skin call in between, that order has no effect.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTextBoxSecondaryEmail() As TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxSecondaryEmail = textBox
            textBox.ID = "TextBoxSecondaryEmail"
            textBox.LabelSkinID = "Label"
            textBox.MaxLength = 100
            textBox.TextBoxSkinID = "TextBox"
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlRegularExpressionValidatorEmail2Valid() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
            Dim validator As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
            RegularExpressionValidatorEmail2Valid = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RegularExpressionValidatorEmail2Valid"
            validator.Display = WebControls.ValidatorDisplay.Dynamic
            validator.ErrorMessage = "The e-mail address is not valid."
            ' Same pattern as the primary address, but held in a separate string, so a change to
            ' one does not reach the other. Empty input passes here as well, which leaves the
            ' secondary address optional.
            validator.ValidationExpression = "^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$"
            validator.ControlToValidate = "TextBoxSecondaryEmail"
            validator.ValidationGroup = "User"
            validator.SetFocusOnError = True
            Return validator
        End Function

        ''' <summary>
        ''' Here EnableViewState is set before Text, the reverse of the other captions. With no skin
        ''' call between them, the result is the same.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlLabelTimeZone() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelTimeZone = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelTimeZone"
            label.EnableViewState = False
            label.Text = "Time Zone:"
            Return label
        End Function

        ''' <summary>
        ''' The item has neither text nor value assigned, so it appears as a blank first choice in
        ''' the time zone list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildTimeZoneEmptyItem() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildTimeZoneItems(ctrl As WebControls.ListItemCollection)
            ' The blank entry exists from construction. With standard ListControl binding,
            ' DataBind removes static items unless AppendDataBoundItems is true, and this builder
            ' does not set it.
            Dim item As WebControls.ListItem = BuildTimeZoneEmptyItem()
            ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Time zone list with one static item plus data field names for binding. No data source is
        ''' set here, so until other code binds it, the list holds only that item.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlDropDownListTimeZone() As TCAdmin.SDK.Web.UI.DropDownList
            Dim list As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListTimeZone = list
            list.SkinID = "DropDownList"
            list.ApplyStyleSheetSkin(Me.Page)
            list.ID = "DropDownListTimeZone"
            ' DisplayName and Id are looked up by name on each bound item at bind time. They match
            ' the members of TimeZoneInfo. A source without members of these names fails when
            ' bound, not when compiled.
            list.DataTextField = "DisplayName"
            list.DataValueField = "Id"
            ' The static item is added after the data field names are set. Those names matter only
            ' when the list is bound, so this order does not affect the item.
            BuildTimeZoneItems(list.Items)
            Return list
        End Function

        ''' <summary>
        ''' Caption for the profile tab's last login row. It is separate from LabelLastLogin on the
        ''' first tab even though its text is the same.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlLabelLastLoginProfile() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelLastLoginProfile = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLastLoginProfile"
            label.Text = "Last Login:"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildLastLoginProfileNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelLastLoginProfile()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlLabelLastLoginProfileDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelLastLoginProfileDisplay = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLastLoginProfileDisplay"
            ' Unlike the other display labels, this one is visible by default, and its visibility
            ' is governed by the hidden row TRLastLoginProfile. It keeps view state, so text set
            ' in code survives postbacks.
            label.ToolTip = "The last time you logged in to the control panel."
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function BuildLastLoginProfileValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelLastLoginProfileDisplay()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        ''' <summary>
        ''' Same two-cell shape, name then value, as the server-side rows on the first tab.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildLastLoginProfileCells(ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = BuildLastLoginProfileNameCell()
            ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = BuildLastLoginProfileValueCell()
            ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode>
        Private Function BuildControlTRLastLoginProfile() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRLastLoginProfile = row
            ' Visible False means the row is not rendered at all, rather than hidden by CSS.
            ' Client script cannot reveal it; it appears only when server code sets Visible to
            ' True before rendering.
            row.Visible = False
            row.ID = "TRLastLoginProfile"
            BuildLastLoginProfileCells(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Builds the second page view. After the resource-based opening come fourteen two-column
        ''' rows: first name, last name, three address lines, city, state, country, zip code, home
        ''' phone, mobile phone, primary email, secondary email and time zone. Then come the hidden
        ''' TRLastLoginProfile row and a closing spacer. Apart from TRLastLoginProfile, every row
        ''' here is literal markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlPageViewProfile() As RadPageView
            Dim pageView As New RadPageView()
            PageViewProfile = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewProfile"
            Dim parser As IParserAccessor = pageView
            ' The opening markup of the profile table comes from the shared string resource, not
            ' an inline literal. Whatever it holds has to open the table and the first row and end
            ' inside an open FieldName cell. The next literal begins by closing that cell with
            ' </td>, and the last literal of this method closes the table.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(311, 311, True))
            Dim firstNameLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelFirstName()
            parser.AddParsedSubObject(firstNameLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim firstNameTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxFirstName()
            parser.AddParsedSubObject(firstNameTextBox)
            ' Each literal of this shape closes the current value cell and row, then opens the
            ' next row's name cell, ready for the next caption label.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim lastNameLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelLastName()
            parser.AddParsedSubObject(lastNameLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim lastNameTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxLastName()
            parser.AddParsedSubObject(lastNameTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim addressLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelAddress()
            parser.AddParsedSubObject(addressLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim address1TextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxAddress1()
            parser.AddParsedSubObject(address1TextBox)
            ' Second address line. This literal writes a FieldName cell with no caption before
            ' opening the value cell, which keeps the row at two cells.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim address2TextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxAddress2()
            parser.AddParsedSubObject(address2TextBox)
            ' Third address line, built the same way with an empty name cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim address3TextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxAddress3()
            parser.AddParsedSubObject(address3TextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim cityLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelCity()
            parser.AddParsedSubObject(cityLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim cityTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxCity()
            parser.AddParsedSubObject(cityTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim stateLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelState()
            parser.AddParsedSubObject(stateLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim stateTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxState()
            parser.AddParsedSubObject(stateTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim countryLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelCountry()
            parser.AddParsedSubObject(countryLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim countryList As TCAdmin.SDK.Web.UI.DropDownList = BuildControlDropDownListCountry()
            parser.AddParsedSubObject(countryList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim zipCodeLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelZipCode()
            parser.AddParsedSubObject(zipCodeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim zipCodeTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxZipCode()
            parser.AddParsedSubObject(zipCodeTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim homePhoneLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelHomePhone()
            parser.AddParsedSubObject(homePhoneLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim homePhoneTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxHomePhone()
            parser.AddParsedSubObject(homePhoneTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim mobilePhoneLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelMobilePhone()
            parser.AddParsedSubObject(mobilePhoneLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim mobilePhoneTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxMobilePhone()
            parser.AddParsedSubObject(mobilePhoneTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim primaryEmailLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelPrimaryEmail()
            parser.AddParsedSubObject(primaryEmailLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim primaryEmailTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxPrimaryEmail()
            parser.AddParsedSubObject(primaryEmailTextBox)
            ' The Validator div opens here with no trailing whitespace and closes at the start of
            ' the literal after the validator.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim primaryEmailValidator As TCAdmin.SDK.Web.UI.RegularExpressionValidator = BuildControlRegularExpressionValidatorEmail1Valid()
            parser.AddParsedSubObject(primaryEmailValidator)
            ' Starts with the closing div and no whitespace before it, so the rendered div holds
            ' only the validator's output.
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim secondaryEmailLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelSecondaryEmail()
            parser.AddParsedSubObject(secondaryEmailLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim secondaryEmailTextBox As TCAdmin.SDK.Web.UI.TextBoxLabel = BuildControlTextBoxSecondaryEmail()
            parser.AddParsedSubObject(secondaryEmailTextBox)
            ' The same tight Validator div as for the primary email.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim secondaryEmailValidator As TCAdmin.SDK.Web.UI.RegularExpressionValidator = BuildControlRegularExpressionValidatorEmail2Valid()
            parser.AddParsedSubObject(secondaryEmailValidator)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim timeZoneLabel As TCAdmin.SDK.Web.UI.Label = BuildControlLabelTimeZone()
            parser.AddParsedSubObject(timeZoneLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim timeZoneList As TCAdmin.SDK.Web.UI.DropDownList = BuildControlDropDownListTimeZone()
            parser.AddParsedSubObject(timeZoneList)
            ' Closes the time zone row. The hidden last login row follows as a server-side
            ' control.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim lastLoginProfileRow As HtmlTableRow = BuildControlTRLastLoginProfile()
            parser.AddParsedSubObject(lastLoginProfileRow)
            ' Closing spacer row and table end, matching the opening markup that the string
            ' resource supplies.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return pageView
        End Function

        ''' <summary>
        ''' Creates the container for both page views. It is the target of the AJAX setting and the
        ''' MultiPageID of the tab strip, so its ID string appears in three places: here, in
        ''' BuildAjaxUpdatedControl, and in BuildControlRadTabStripUserDetails.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRadMultiPageUserDetails() As RadMultiPage
            Dim multiPage As New RadMultiPage()
            RadMultiPageUserDetails = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageUserDetails"
            ' Index 1 is PageViewProfile, the second page view added below. The index follows the
            ' order of the AddParsedSubObject calls, so reordering the views changes which one it
            ' picks.
            multiPage.SelectedIndex = 1
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim userInformationView As RadPageView = BuildControlPageViewUserInformation()
            parser.AddParsedSubObject(userInformationView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim profileView As RadPageView = BuildControlPageViewProfile()
            parser.AddParsedSubObject(profileView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return multiPage
        End Function

        ''' <summary>
        ''' Outer panel of the control. It renders a literal div around the tab strip and the
        ''' toolbar, then the multipage after it, so the tabs and toolbar form one block above the
        ''' page views.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            Dim tabStrip As RadTabStrip = BuildControlRadTabStripUserDetails()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    " & vbCrLf & "    "))
            Dim multiPage As RadMultiPage = BuildControlRadMultiPageUserDetails()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf))
            Return panel
        End Function

        ''' <summary>
        ''' Assembles the whole tree into the control passed in, which FrameworkInitialize supplies
        ''' as Me. Two inherited properties are set first. Then the proxy, a line-break literal and
        ''' the container panel are added, and these three are the control's top-level children.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildControlTree(ctrl As interface_base_usercontrols_userdetails_ascx)
            ' DynamicTabsTabStrip names the tab strip by ID, so it has to stay equal to
            ' "RadTabStripUserDetails".
            ctrl.DynamicTabsType = "UserDetails"
            ctrl.DynamicTabsTabStrip = "RadTabStripUserDetails"
            Dim ajaxManager As RadAjaxManagerProxy = BuildControlRadAjaxManager1()
            Dim parser As IParserAccessor = ctrl
            ' The AJAX proxy is added as the first child, ahead of the container panel that holds
            ' the controls it refers to.
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim containerPanel As TCAdmin.SDK.Web.UI.Panel = BuildControlPanelContainer()
            parser.AddParsedSubObject(containerPanel)
        End Sub

        ''' <summary>
        ''' Each call builds a fresh set of controls and overwrites every inherited control field
        ''' with the new instances. The order is base initialization, then the resource pointer,
        ''' then the tree.
        ''' </summary>
        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The string resource pointer has to be set before BuildControlTree runs. The profile
            ' page view's first literal (CreateResourceBasedLiteralControl) reads its markup from
            ' this shared resource, so swapping these two lines would build that literal before
            ' its source is in place. Base initialization still comes first.
            Me.SetStringResourcePointer(stringResource, 0)
            ' Passing Me lets BuildControlTree add the top-level children straight into this
            ' control's own collection.
            BuildControlTree(Me)
        End Sub

    End Class

End Namespace
