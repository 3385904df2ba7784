' Builds the full control tree of a tabbed editing form for a voice server record and attaches it
' to the inherited Web.GameHosting.TeamSpeakServerDetails class, which receives each named control
' through the fields assigned here. FrameworkInitialize points the control at a shared string
' resource and then calls __BuildControlTree. That call descends through one builder method per
' control: container panel, tab strip, multipage, three page views and their labels, inputs and
' validators. Each builder creates its control, stores it in the inherited field, applies skin and
' properties, and returns it so the parent can append it with AddParsedSubObject in render order.
' Several parts are joined only by matching ID strings: the strip and its multipage, tabs and page
' views, validators and text boxes, and the AJAX rule and its target.
Namespace ASP

    ''' <summary>
    ''' Derives from the form class and supplies its controls. Apart from the constructor, the three
    ''' properties and FrameworkInitialize, every member only creates or assembles one piece of the
    ''' tree.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_teamspeakserverdetails_ascx
        Inherits Global.Web.GameHosting.TeamSpeakServerDetails

        ''' <summary>
        ''' Shared by all instances in the application domain. Once the first instance sets it,
        ''' later instances skip ReadStringResource and reuse the handle already stored in
        ''' __stringResource.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the handle returned by ReadStringResource. It is typed as Object because it is
        ''' only passed back to SetStringResourcePointer, whose resource the
        ''' CreateResourceBasedLiteralControl calls later read their markup chunks from.
        ''' </summary>
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Records the app-relative path this class stands for; the framework uses it to
            ' resolve "~/" URLs and the template directory for this control and its children.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/TeamSpeakServerDetails.ascx"
            ' The string resource is loaded only on the first construction. Every instance still
            ' needs the handle in FrameworkInitialize, so the shared field must be filled before
            ' any instance builds its tree.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

#Region "Properties"
        ''' <summary>
        ''' Casts the request's profile to DefaultProfile. CType on a reference type throws
        ''' InvalidCastException if the configured profile is of another class, and passes Nothing
        ''' through when Context.Profile is Nothing.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Turns off name-based event wiring for this control. Methods such as Page_Load run only
        ''' if they are attached with Handles or AddHandler. Turning it on while also wiring
        ''' explicitly would make such a handler run twice.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Gives typed access to the running application object. The cast throws
        ''' InvalidCastException if that object is not a global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property
#End Region

#Region "Initialization"
        ''' <summary>
        ''' Creates the single target of the AJAX rule. ControlID is matched by string against the
        ''' ID given in __BuildControlRadMultiPageTeamSpeakServer, so renaming either one alone
        ''' breaks the link between the version list and the area it refreshes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadMultiPageTeamSpeakServer"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the rule's UpdatedControls with that one target. Any further control that should
        ''' be refreshed when the version changes would be added to this collection as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Builds the rule that makes DropDownListTeamspeakVersion post back through AJAX. Together
        ''' with the list's AutoPostBack, a version change reloads only the multipage, not the whole
        ''' page, so the tab strip and toolbar are not re-rendered.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "DropDownListTeamspeakVersion"
            Me.__BuildControl__control4(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds that rule to the proxy; it is the only entry in its AjaxSettings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
            Dim setting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
            __ctrl.Add(setting)
        End Sub

        ''' <summary>
        ''' Uses a RadAjaxManagerProxy rather than a full manager. The proxy contributes its
        ''' settings to the RadAjaxManager that must exist on the hosting page, which keeps one
        ''' manager per page while user controls add their own rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            ' Each builder stores its new control in the inherited field before configuring it.
            ' Base-class code therefore refers to the same instance that is later placed in the
            ' tree.
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control2(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first tab. PageViewID links it by string to the page view whose ID is
        ''' PageViewTeamSpeakServer, so choosing the tab shows that view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabTeamSpeakServer() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabTeamSpeakServer = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "General Information"
            __ctrl.PageViewID = "PageViewTeamSpeakServer"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabTeamSpeakServer")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the second tab, linked through PageViewID to PageViewDefaultSettings, the view
        ''' that holds the two version-specific settings panels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabDefaultSettings() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabDefaultSettings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Default Settings"
            __ctrl.PageViewID = "PageViewDefaultSettings"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabDefaultSettings")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the third tab, linked through PageViewID to PageViewServiceSettings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabServiceSettings() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabServiceSettings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Service Settings"
            __ctrl.PageViewID = "PageViewServiceSettings"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceSettings")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the tabs in display order. The strip's SelectedIndex of 0 refers to the first tab
        ''' added here, so reordering these calls changes which tab is highlighted on first load.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tabServer As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabTeamSpeakServer()
            __ctrl.Add(tabServer)
            Dim tabDefaults As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabDefaultSettings()
            __ctrl.Add(tabDefaults)
            Dim tabService As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabServiceSettings()
            __ctrl.Add(tabService)
        End Sub

        ''' <summary>
        ''' Builds the tab strip. MultiPageID names the multipage by string; the strip switches the
        ''' pages of that multipage when a tab is chosen.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripTeamSpeakServer() As Global.Telerik.Web.UI.RadTabStrip
            Dim __ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripTeamSpeakServer = __ctrl
            ' SkinID is set before ApplyStyleSheetSkin because the theme picks the skin by this ID
            ' at the moment of the call. Every builder below keeps that order. Builders that set
            ' no SkinID receive the theme's default skin for the control type.
            __ctrl.SkinID = "RadTabStrip"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadTabStripTeamSpeakServer"
            __ctrl.MultiPageID = "RadMultiPageTeamSpeakServer"
            ' Index 0 agrees with PageViewTeamSpeakServer.Selected = True. If only one of the two
            ' is changed, the first render highlights one tab over another tab's page.
            __ctrl.SelectedIndex = 0
            Me.__BuildControl__control6(__ctrl.Tabs)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds a nested user control in code. InitializeAsUserControl runs that control's own
        ''' initialization against this page, so its child controls exist before it joins the tree
        ''' and before its ID is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' A caption label. EnableViewState is False because this builder restores its text on
        ''' every request. Persisting it would only enlarge the page's view state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakServerId() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakServerId = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamSpeakServerId"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Id:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Unlike the caption labels, this display label keeps view state. A value written to its
        ''' Text in code survives later postbacks, such as those from the version list, without
        ''' being assigned again. It starts empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakServerIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakServerIdDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamSpeakServerIdDisplay"
            __ctrl.ToolTip = "The id used to identify the Teamspeak server."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the datacenter list. View state is off for the same reason as the other
        ''' caption labels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatacenter() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatacenter = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatacenter"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Datacenter:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the datacenter list. No items are declared, so the list stays empty until it is
        ''' data-bound. Each bound item must expose Name and DatacenterId properties, or DataBind
        ''' fails. No SkinID is set, so the default skin for the type applies.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListDatacenter() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListDatacenter = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListDatacenter"
            __ctrl.DataTextField = "Name"
            __ctrl.DataValueField = "DatacenterId"
            __ctrl.ToolTip = "The datacenter where the server is located."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the version list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamspeakVersion() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamspeakVersion = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamspeakVersion"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Version:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first version item. It is marked Selected, so a fresh form submits the value
        ''' "2" unless the user or code picks another entry. Server code reads Value through
        ''' SelectedValue, while Text is what the user sees.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As New System.Web.UI.WebControls.ListItem()
            __ctrl.Selected = True
            __ctrl.Value = "2"
            __ctrl.Text = "Teamspeak 2"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the second version item, with value "3". It is not preselected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.WebControls.ListItem
            Dim __ctrl As New System.Web.UI.WebControls.ListItem()
            __ctrl.Value = "3"
            __ctrl.Text = "Teamspeak 3"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the items in order, so index 0 is value "2" and index 1 is value "3". Code
        ''' selecting by index depends on this order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim itemVersion2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control8()
            __ctrl.Add(itemVersion2)
            Dim itemVersion3 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control9()
            __ctrl.Add(itemVersion3)
        End Sub

        ''' <summary>
        ''' Builds the version list. The list has two fixed items and is the trigger of the AJAX
        ''' rule, so each change refreshes the multipage with the new selection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListTeamspeakVersion() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListTeamspeakVersion = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListTeamspeakVersion"
            ' Without AutoPostBack the list would not post when changed, and the AJAX rule would
            ' have nothing to react to until some other control posted.
            __ctrl.AutoPostBack = True
            __ctrl.ToolTip = "The version of the Teamspeak server software."
            Me.__BuildControl__control7(__ctrl.Items)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Label inside the reminder box. It has no SkinID, so it receives the default label skin.
        ''' View state is off because its fixed text is set here on every request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeak3Reminder() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeak3Reminder = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.EnableViewState = False
            __ctrl.ID = "LabelTeamSpeak3Reminder"
            __ctrl.Text = "Remember to add your master server's IPs to query_ip_whitelist.txt"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds a div around the reminder label. Because Visible is False on the server, neither
        ''' the div nor the label is written to the response until code sets
        ''' TeamSpeak3Reminder.Visible to True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTeamSpeak3Reminder() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.TeamSpeak3Reminder = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "StaticValidator")
            __ctrl.ID = "TeamSpeak3Reminder"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top:5px;")
            __ctrl.Visible = False
            ' The label is added through the parser accessor, so it becomes the div's only child
            ' and is shown or hidden together with the div.
            Dim reminderLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelTeamSpeak3Reminder()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(reminderLabel)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the enabled checkbox. It starts checked, so a new record is enabled unless the
        ''' user clears the box or code loads a saved value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnabled = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxEnabled"
            __ctrl.Checked = True
            __ctrl.Text = "Enabled"
            __ctrl.ToolTip = "Enable or disable this Teamspeak server. If it is disabled all the services located in this server will not be visible in the control panel."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the name box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelName = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelName"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Name:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box. MaxLength 100 is rendered as the input's maxlength, which stops
        ''' typing in the browser after 100 characters. The server does not shorten posted text, so
        ''' longer values can still arrive through other clients.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxName = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxName"
            __ctrl.MaxLength = 100
            __ctrl.ToolTip = "The friendly name used to identify the Teamspeak server. If you have entered a private IP as the hostname, enter the public IP or hostname here."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the required check for the name box. ControlToValidate must equal the text box's
        ''' ID string exactly. Renaming the box without updating this value makes the validator fail
        ''' to find its target.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorName"
            ' Dynamic display takes up no space in the layout until the check fails. This keeps
            ' the empty div class "Validator" collapsed beside a filled box.
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxName"
            ' Each of the four required checks uses the group "TeamSpeakServer". A button or other
            ' postback control must carry the same ValidationGroup for these checks to run when it
            ' is clicked.
            __ctrl.ValidationGroup = "TeamSpeakServer"
            __ctrl.ErrorMessage = "The Teamspeak server's name is required."
            ' When the check fails, focus moves to the empty box, so the user lands on the first
            ' missing field.
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the hostname box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelHostname() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelHostname = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelHostname"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Hostname:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the hostname box. At 50 characters its limit is half the name box's. For example,
        ''' a 60-character host name stops at 50 characters while being typed in the browser.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxHostname() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxHostname = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxHostname"
            __ctrl.MaxLength = 50
            __ctrl.ToolTip = "The hostname or IP of the Teamspeak server."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the required check for the hostname box. Its own ID spells HostName, but
        ''' ControlToValidate must stay "TextBoxHostname" to match the box's ID exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorHostName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorHostName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorHostName"
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxHostname"
            __ctrl.ValidationGroup = "TeamSpeakServer"
            __ctrl.ErrorMessage = "The Teamspeak server's hostname or IP is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the telnet port box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTelnetPort() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTelnetPort = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTelnetPort"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Telnet Port:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Lets the box round an entered value to the decimal digits of its number format instead
        ''' of keeping extra places. The telnet, web, start port and snapshot-limit boxes each
        ''' receive their own copy of this setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
            __ctrl.AllowRounding = True
        End Sub

        ''' <summary>
        ''' Builds the telnet port box. No initial Value is set, so it renders empty and its
        ''' nullable Value stays Nothing until the user enters a number or code assigns one. Readers
        ''' of the value must allow for that case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxTelnetPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxTelnetPort = __ctrl
            ' The "NumericTextBoxUInt" skin is shared by all four numeric boxes, so changing that
            ' theme entry changes their formatting together.
            __ctrl.SkinID = "NumericTextBoxUInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxTelnetPort"
            __ctrl.ToolTip = "The Teamspeak server's telnet port."
            Me.__BuildControl__control10(__ctrl.NumberFormat)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the web port box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelWebPort() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelWebPort = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelWebPort"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Web Port:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Applies rounding to the web port box, matching the telnet port box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
            __ctrl.AllowRounding = True
        End Sub

        ''' <summary>
        ''' Builds the web port box. This is the one numeric box that posts back on change. It is
        ''' not named in the AJAX rule, so its postback reloads the whole page rather than only the
        ''' multipage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxWebPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxWebPort = __ctrl
            __ctrl.SkinID = "NumericTextBoxUInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxWebPort"
            __ctrl.AutoPostBack = True
            __ctrl.ToolTip = "The Teamspeak server's web port."
            Me.__BuildControl__control11(__ctrl.NumberFormat)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the start port box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelStartPort() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelStartPort = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStartPort"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Start Port:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Applies rounding to the start port box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
            __ctrl.AllowRounding = True
        End Sub

        ''' <summary>
        ''' Builds the start port box. Like the telnet box, it starts without a value and does not
        ''' post back on change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxStartPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxStartPort = __ctrl
            __ctrl.SkinID = "NumericTextBoxUInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxStartPort"
            __ctrl.ToolTip = "The starting port of the voice servers that are created."
            Me.__BuildControl__control12(__ctrl.NumberFormat)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the admin login box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSuperAdmin() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSuperAdmin = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSuperAdmin"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Super Admin Login:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the admin login box, limited to 100 typed characters in the browser in the same
        ''' way as the name box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSuperAdmin() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxSuperAdmin = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxSuperAdmin"
            __ctrl.MaxLength = 100
            __ctrl.ToolTip = "The super admin login used to connect to the Teamspeak server's telnet port."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the required check for the login box. It is tied to it by the "TextBoxSuperAdmin"
        ''' ID string and shares the "TeamSpeakServer" group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorSuperAdmin() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorSuperAdmin = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorSuperAdmin"
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxSuperAdmin"
            __ctrl.ValidationGroup = "TeamSpeakServer"
            __ctrl.ErrorMessage = "The super admin login is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the admin password box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSuperAdminPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSuperAdminPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSuperAdminPassword"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Super Admin Password:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the password box. In Password mode the TextBox never writes its value back into
        ''' the page. After any postback, such as a version change or web port change, the box is
        ''' empty again and its required check demands the password once more. A Text value assigned
        ''' in code is not shown either.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSuperAdminPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxSuperAdminPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxSuperAdminPassword"
            __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            __ctrl.ToolTip = "The super admin password used to connect to the Teamspeak server's telnet port."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the required check for the password box. Because of the behaviour above, a saved
        ''' password cannot satisfy this check on a later postback unless the user types it again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorSuperAdminPassword() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorSuperAdminPassword = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorSuperAdminPassword"
            __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxSuperAdminPassword"
            __ctrl.ValidationGroup = "TeamSpeakServer"
            __ctrl.ErrorMessage = "The super admin password is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the owner selector.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelServerOwner() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelServerOwner = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelServerOwner"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Owner:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the owner selector, a nested user control. InitializeAsUserControl comes first so
        ''' the control's children exist, and then its filter flags are assigned before it is placed
        ''' in the tree. Here the show-all option, the current user, sub-admins and admins are all
        ''' switched off, and SkipSecurityOnBind is switched on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUsersServerOwner() As interface_base_usercontrols_objectselection_users_ascx
            Dim __ctrl As New interface_base_usercontrols_objectselection_users_ascx()
            Me.UsersServerOwner = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "UsersServerOwner"
            __ctrl.EnableShowAll = False
            __ctrl.ShowCurrentUser = False
            __ctrl.ShowSubAdmins = False
            __ctrl.ShowAdmins = False
            __ctrl.SkipSecurityOnBind = True
            __ctrl.ToolTip = "Asign this Teamspeak server to the specified user. The user will be able to create virtual servers on this server."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the hostname-resolution checkbox. Like the enabled and snapshot boxes, it starts
        ''' checked, so a new record has this option on by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxResolveHostname() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxResolveHostname = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxResolveHostname"
            __ctrl.Checked = True
            __ctrl.Text = "Resolve hostname for reseller services"
            __ctrl.ToolTip = "If enabled the Teamspeak server's hostname will be resolved before displaying it to a reseller or reseller's user."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption cell of the snapshot checkbox row. It holds only whitespace, so that
        ''' row has an empty first column, like the other caption-less rows in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the snapshot checkbox. It starts checked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableSnapShots() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnableSnapShots = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxEnableSnapShots"
            __ctrl.Checked = True
            __ctrl.Text = "Enable snaphots"
            __ctrl.ToolTip = "Enable Teamspeak 3 snapsots from the Actions tab."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the value cell that holds the snapshot checkbox, padded by whitespace literals on
        ''' both sides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim enableSnapShots As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            enableSnapShots = Me.__BuildControlCheckBoxEnableSnapShots()
            __parser.AddParsedSubObject(enableSnapShots)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the caption cell and then the value cell. The call order is the column order, so
        ''' swapping them puts the checkbox in the "FieldName" column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control14()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control15()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the snapshot checkbox row as a server-side table row with an ID. Through the
        ''' TREnableSnapShots field, the whole row, both cells included, can be shown or hidden as
        ''' one unit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTREnableSnapShots() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TREnableSnapShots = __ctrl
            __ctrl.ID = "TREnableSnapShots"
            Me.__BuildControl__control13(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the snapshot limit, with view state off like the other caption labels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelMaxSnapShots() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelMaxSnapShots = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelMaxSnapShots"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Snapshots Limit:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption cell of the snapshot limit row, holding the label between whitespace
        ''' literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim maxSnapShotsLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            maxSnapShotsLabel = Me.__BuildControlLabelMaxSnapShots()
            __parser.AddParsedSubObject(maxSnapShotsLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Applies rounding to the snapshot limit box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
            __ctrl.AllowRounding = True
        End Sub

        ''' <summary>
        ''' Builds the snapshot limit box with a starting Value of 5.0. Code reading the nullable
        ''' Double gets 5.0 on a fresh form unless the user changes it. Per its tooltip, entering 0
        ''' means no limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxMaxSnapShots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxMaxSnapShots = __ctrl
            __ctrl.SkinID = "NumericTextBoxUInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxMaxSnapShots"
            __ctrl.Value = New System.Nullable(Of Double)(5.0R)
            __ctrl.ToolTip = "Specify the maximum number of snapshots allowed. Set to 0 to have unlimited snapshots."
            Me.__BuildControl__control19(__ctrl.NumberFormat)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the value cell of the snapshot limit row, holding the numeric box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim maxSnapShotsBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            maxSnapShotsBox = Me.__BuildControlNumericTextBoxMaxSnapShots()
            __parser.AddParsedSubObject(maxSnapShotsBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the caption cell and the value cell of the limit row, in column order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control17()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control18()
            __ctrl.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the snapshot limit row. Like the checkbox row, it is a server-side row with an
        ''' ID, so the TRMaxSnapShots field controls the whole row at once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRMaxSnapShots() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRMaxSnapShots = __ctrl
            __ctrl.ID = "TRMaxSnapShots"
            Me.__BuildControl__control16(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the record information user control. It is initialized against the page so its
        ''' own children exist before it is added to the general page view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim __ctrl As New interface_base_usercontrols_recordinformation_ascx()
            Me.RecordInformation1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "RecordInformation1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first page view. It is the only view marked Selected, so it is shown when the
        ''' form first renders, matching the strip's SelectedIndex of 0. Its content alternates
        ''' controls with literal markup in strict render order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTeamSpeakServer() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewTeamSpeakServer = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewTeamSpeakServer"
            __ctrl.Selected = True
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Inserts 311 characters of markup read from offset 1165 of the resource set in
            ' FrameworkInitialize. The third argument marks the chunk as ASCII-only. Offset and
            ' length must match the resource exactly, or the emitted markup is cut at the wrong
            ' place.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1165, 311, True))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamSpeakServerId())
            ' Each literal closes the cell before it and opens the next cell or row. Moving a
            ' control therefore means moving its neighbouring literals with it, or the table's
            ' tags go out of balance.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamSpeakServerIdDisplay())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatacenter())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlDropDownListDatacenter())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamspeakVersion())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue Top"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlDropDownListTeamspeakVersion())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            ' Places the hidden reminder box inside the version value cell, directly under the
            ' version list. Because the AJAX rule refreshes the whole multipage, showing the box
            ' after a version change appears without a full reload.
            __parser.AddParsedSubObject(Me.__BuildControlTeamSpeak3Reminder())
            ' This row has an empty caption cell, so the enabled checkbox lines up with the value
            ' column.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnabled())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelName())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxName())
            ' The required check sits in a div class "Validator" right after its box. The closing
            ' div opens the following literal so the check stays in the same cell.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorName())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelHostname())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxHostname())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorHostName())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTelnetPort())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxTelnetPort())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelWebPort())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxWebPort())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelStartPort())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxStartPort())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelSuperAdmin())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxSuperAdmin())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorSuperAdmin())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelSuperAdminPassword())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxSuperAdminPassword())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorSuperAdminPassword())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelServerOwner())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlUsersServerOwner())
            ' Opens another caption-less row for the hostname-resolution checkbox.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxResolveHostname())
            ' After closing that row, the literal leaves the table open so that the two
            ' server-side rows can follow as direct children of the table markup.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            ' Adds the snapshot rows as controls rather than literals, which is what allows them
            ' to be hidden as whole rows through their fields.
            __parser.AddParsedSubObject(Me.__BuildControlTREnableSnapShots())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            __parser.AddParsedSubObject(Me.__BuildControlTRMaxSnapShots())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            ' Places the record information control among the table rows, before the closing
            ' spacer row.
            __parser.AddParsedSubObject(Me.__BuildControlRecordInformation1())
            ' Ends the general page with a spacer row spanning both columns and closes the table.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the first URL box of the default settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelWebPostPostUrl() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelWebPostPostUrl = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelWebPostPostUrl"
            __ctrl.EnableViewState = False
            __ctrl.Text = "WebPost Post Url:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first URL box. MaxLength 255 limits typing in the browser, as with the other
        ''' single-line boxes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxWebPostPostUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxWebPostPostUrl = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxWebPostPostUrl"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The WebPost post url used for new voice servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the second URL box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelWebPostLinkUrl() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelWebPostLinkUrl = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelWebPostLinkUrl"
            __ctrl.EnableViewState = False
            __ctrl.Text = "WebPost Link Url:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the second URL box, with the same 255-character browser limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxWebPostLinkUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxWebPostLinkUrl = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxWebPostLinkUrl"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The WebPost url used for new voice servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the single-line welcome message of the first settings panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelWelcomeMessage = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelWelcomeMessage"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Welcome Message:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds that single-line welcome message box. It is a separate control from the
        ''' multi-line one in the other panel, and each is read through its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxWelcomeMessage = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxWelcomeMessage"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The welcome message used for new voice servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the codec area, placed in a cell with class "FieldName Top".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelCodecs() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCodecs = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCodecs"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Codecs:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the codec placeholder. No children are added here, so it renders nothing until
        ''' code fills it. FlagColumns is set to 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolder1() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolder1 = __ctrl
            __ctrl.ID = "PlaceHolder1"
            __ctrl.FlagColumns = 2
            __ctrl.ToolTip = "Select the codecs that will be used by this Teamspeak server."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first version-specific settings panel. It and the second panel are both added
        ''' to the default settings view, and neither is hidden here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelTS2Settings() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelTS2Settings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelTS2Settings"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Reads 343 characters at offset 1476. The resource chunks are contiguous: 1165 + 311
            ' = 1476, 1476 + 343 = 1819 for the next panel, and 1819 + 343 = 2162 for the service
            ' page. Changing one chunk's length shifts every later offset.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1476, 343, True))
            __parser.AddParsedSubObject(Me.__BuildControlLabelWebPostPostUrl())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxWebPostPostUrl())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelWebPostLinkUrl())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxWebPostLinkUrl())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelWelcomeMessage())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxWelcomeMessage())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelCodecs())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlPlaceHolder1())
            ' Closes the first panel's table with a two-column spacer row.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the upload quota box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelUploadQuota() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelUploadQuota = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelUploadQuota"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Upload Quota:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the upload quota box. It is a plain TextBox rather than a numeric box, so the
        ''' posted value is free text and must be parsed by whoever reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxUploadQuota() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxUploadQuota = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxUploadQuota"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The upload quota in MB for new voice servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the download quota box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDownloadQuota() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDownloadQuota = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDownloadQuota"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Download Quota:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the download quota box, also a plain text box with a 255-character browser limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDownloadQuota() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDownloadQuota = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDownloadQuota"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The download quota in MB for new voice servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the multi-line welcome message. Its cell is top-aligned through valign so
        ''' the caption sits at the first line of the text area.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTS3WelcomeMessage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTS3WelcomeMessage = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTS3WelcomeMessage"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Welcome Message:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the multi-line welcome message box. A MultiLine TextBox renders a textarea, and
        ''' the TextBox does not apply MaxLength in that mode. The 255 figure therefore does not
        ''' stop longer text from being typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxTS3WelcomeMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxTS3WelcomeMessage = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxTS3WelcomeMessage"
            __ctrl.MaxLength = 255
            __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            __ctrl.ToolTip = "The welcome message used for new voice servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the second version-specific settings panel. Its markup chunk starts at offset
        ''' 1819, right after the first panel's chunk.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelTS3Settings() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelTS3Settings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelTS3Settings"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1819, 343, True))
            __parser.AddParsedSubObject(Me.__BuildControlLabelUploadQuota())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxUploadQuota())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDownloadQuota())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDownloadQuota())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"" valign=""top"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTS3WelcomeMessage())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxTS3WelcomeMessage())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the default settings view. It is not marked Selected, so it shows only when its
        ''' tab is chosen. Both settings panels sit in it, in the order added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewDefaultSettings() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewDefaultSettings = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewDefaultSettings"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelTS2Settings())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelTS3Settings())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the service checkbox. Unlike the other checkboxes it has no Checked setting, so
        ''' it starts unchecked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxTeamSpeakService() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxTeamSpeakService = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxTeamSpeakService"
            __ctrl.Text = "Run as a TCAdmin service"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the server selector on the service page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakDedicatedServer() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakDedicatedServer = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamSpeakDedicatedServer"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Server:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the server selector, a nested user control. It is initialized against the page
        ''' first, and then AutoDataBind is set to True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServersTeamSpeakDedicatedServer() As interface_base_usercontrols_objectselection_servers_ascx
            Dim __ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
            Me.ServersTeamSpeakDedicatedServer = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "ServersTeamSpeakDedicatedServer"
            __ctrl.AutoDataBind = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the executable path box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakExecutable() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakExecutable = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamSpeakExecutable"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Teamspeak Executable:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the executable path box, limited to 255 typed characters in the browser.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxTeamSpeakExecutable() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxTeamSpeakExecutable = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxTeamSpeakExecutable"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The path to the Teamspeak server's executable file."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the command-line box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakArguments() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakArguments = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamSpeakArguments"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Teamspeak Commandline:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the command-line box. The arguments are free text with the same 255-character
        ''' browser limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxTeamSpeakArguments() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxTeamSpeakArguments = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxTeamSpeakArguments"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The Teamspeak server commmandline arguments."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the working directory box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakWorkingDir() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakWorkingDir = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTeamSpeakWorkingDir"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Teamspeak Working Directory:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the working directory box, a plain text box with no validator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxTeamSpeakWorkingDir() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxTeamSpeakWorkingDir = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxTeamSpeakWorkingDir"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The Teamspeak path to the folder where Teamspeak is located."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the service settings view. No field on this page has a validator, unlike the four
        ''' required fields on the general page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewServiceSettings() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewServiceSettings = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewServiceSettings"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Reads the last chunk, 367 characters at offset 2162, ending at 2529. The literal
            ' that follows begins with "</td>", so the checkbox sits inside a cell that this chunk
            ' leaves open.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2162, 367, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxTeamSpeakService())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamSpeakDedicatedServer())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlServersTeamSpeakDedicatedServer())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamSpeakExecutable())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxTeamSpeakExecutable())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamSpeakArguments())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxTeamSpeakArguments())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTeamSpeakWorkingDir())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxTeamSpeakWorkingDir())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the multipage that the strip switches. Its ID must stay
        ''' "RadMultiPageTeamSpeakServer", because both the strip's MultiPageID and the AJAX target
        ''' name it by that string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageTeamSpeakServer() As Global.Telerik.Web.UI.RadMultiPage
            Dim __ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageTeamSpeakServer = __ctrl
            __ctrl.SkinID = "RadMultiPage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadMultiPageTeamSpeakServer"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            ' Adds the three page views in the same order as the tabs. Each view's ID matches a
            ' tab's PageViewID, and that ID, not this order, decides which tab shows which view.
            __parser.AddParsedSubObject(Me.__BuildControlPageViewTeamSpeakServer())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPageViewDefaultSettings())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlPageViewServiceSettings())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the outer panel. The first div holds the tab strip and toolbar, and a second div
        ''' holds the multipage. IsHeaderContainer is set to True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = True
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlRadTabStripTeamSpeakServer())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            ' Places the toolbar right after the strip, inside the same div, so both render above
            ' the page content.
            __parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlRadMultiPageTeamSpeakServer())
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Receives the instance itself from FrameworkInitialize and adds its two root children.
        ''' The AJAX proxy comes first and the outer panel second, each followed by a line break
        ''' literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx)
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
            Dim container As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(ajaxManager)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            container = Me.__BuildControlPanelContainer()
            __parser.AddParsedSubObject(container)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        ''' <summary>
        ''' The framework calls this override while initializing the control, before the tree is
        ''' needed. The base call runs first, then the resource pointer is set, and then the tree is
        ''' built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree. Every CreateResourceBasedLiteralControl call in
            ' the builders reads from the resource set here, starting at offset 0 of the handle.
            ' Without it, those calls have no resource to read from.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
#End Region

    End Class

End Namespace
