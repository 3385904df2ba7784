Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports TC = TCAdmin.SDK.Web.UI

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_serverdetails_ascx
    Inherits Global.Web.Base.ServerDetails

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ServerDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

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

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabServerInfo() As RadTab
        Dim __ctrl As New RadTab()
        Me.TabServerInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Server Settings"
        __ctrl.PageViewID = "PageViewServerInformation"
        CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabServerInfo")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabVirtualServerInfo() As RadTab
        Dim __ctrl As New RadTab()
        Me.TabVirtualServerInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Virtual Server Settings"
        __ctrl.PageViewID = "PageViewVirtualServerInformation"
        CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabVirtualServerInfo")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabFirewallInfo() As RadTab
        Dim __ctrl As New RadTab()
        Me.TabFirewallInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Router/Firewall Settings"
        __ctrl.PageViewID = "PageViewFirewallInformation"
        CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabFirewallInfo")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabWebSiteInfo() As RadTab
        Dim __ctrl As New RadTab()
        Me.TabWebSiteInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Web Site Settings"
        __ctrl.PageViewID = "PageViewWebSiteInformation"
        CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabWebSiteInfo")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabServerCustomFields() As RadTab
        Dim __ctrl As New RadTab()
        Me.TabServerCustomFields = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Custom Fields"
        __ctrl.PageViewID = "PageViewServerCustomFields"
        CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabServerCustomFields")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As RadTabCollection)
        __ctrl.Add(Me.__BuildControlTabServerInfo())
        __ctrl.Add(Me.__BuildControlTabVirtualServerInfo())
        __ctrl.Add(Me.__BuildControlTabFirewallInfo())
        __ctrl.Add(Me.__BuildControlTabWebSiteInfo())
        __ctrl.Add(Me.__BuildControlTabServerCustomFields())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripServerDetails() As RadTabStrip
        Dim __ctrl As New RadTabStrip()
        Me.RadTabStripServerDetails = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripServerDetails"
        __ctrl.MultiPageID = "RadMultiPageServerDetails"
        __ctrl.SelectedIndex = 0
        __ctrl.ValidationGroup = "Server"
        Me.__BuildControl__control2(__ctrl.Tabs)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxIsMaster() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxIsMaster = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxIsMaster"
        __ctrl.Text = "Is the master server"
        __ctrl.Enabled = False
        __ctrl.ToolTip = "Specifies if this server is the master. The master server is able to send commands to all servers and handles licensing."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnabled() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxEnabled = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnabled"
        __ctrl.Checked = True
        __ctrl.Text = "Enabled"
        __ctrl.ToolTip = "Enable or disable this server. If it is disabled all the services located in this server will not be visible in the control panel."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDatacenter() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelDatacenter = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDatacenter"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Datacenter:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListDatacenter() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListDatacenter = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListDatacenter"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "DatacenterId"
        __ctrl.ToolTip = "The datacenter where the server is located."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateNetwork() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelPrivateNetwork = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPrivateNetwork"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Private Network:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListPrivateNetwork() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListPrivateNetwork = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListPrivateNetwork"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "PrivateNetworkId"
        __ctrl.ToolTip = "The server's private network."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelOperatingSystem() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelOperatingSystem = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelOperatingSystem"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Operating System:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListOperatingSystem() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListOperatingSystem = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListOperatingSystem"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.OperatingSystem"
        __ctrl.ToolTip = "The operating system running on the server."
        __ctrl.AutoPostBack = True
        __ctrl.ValidationGroup = "Server"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMonitorIp() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMonitorIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMonitorIp"
        __ctrl.Text = "Primary IP:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPrimaryIp() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxPrimaryIp = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxPrimaryIp"
        __ctrl.DefaultFocus = True
        __ctrl.ToolTip = "The server's primary IP. This IP must be configured in the server's network settings."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorPrimaryIp() As TC.RequiredFieldValidator
        Dim __ctrl As New TC.RequiredFieldValidator()
        Me.RequiredFieldValidatorPrimaryIp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorPrimaryIp"
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxPrimaryIp"
        __ctrl.ValidationGroup = "Server"
        __ctrl.ErrorMessage = "The server's primary IP is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorPrimaryIp() As TC.RegularExpressionValidator
        Dim __ctrl As New TC.RegularExpressionValidator()
        Me.RegularExpressionValidatorPrimaryIp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorPrimaryIp"
        __ctrl.ControlToValidate = "TextBoxPrimaryIp"
        __ctrl.ErrorMessage = "The server's primary IP is not valid."
        __ctrl.SetFocusOnError = True
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.ValidationExpression = "\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFirewallIp() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelFirewallIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFirewallIp"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Firewall IP:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFirewallIp() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxFirewallIp = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxFirewallIp"
        __ctrl.ToolTip = "If this server is behind a hardware firewall enter the external IP. Leave blank if there is no hardware firewall configured."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As TC.RegularExpressionValidator
        Dim __ctrl As New TC.RegularExpressionValidator()
        Me.RegularExpressionValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidator1"
        __ctrl.ControlToValidate = "TextBoxFirewallIp"
        __ctrl.ErrorMessage = "The server's firewall IP is not valid."
        __ctrl.SetFocusOnError = True
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.ValidationExpression = "\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateNetworkIp() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelPrivateNetworkIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPrivateNetworkIp"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Private Network IP:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPrivateNetworkIp() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxPrivateNetworkIp = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxPrivateNetworkIp"
        __ctrl.ToolTip = "If this server has a private network enter the private network IP. Leave blank if it doesn't have a private network. The monitor will communicate with other servers in the same private network using this IP."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorPrivateNetworkIp() As TC.RegularExpressionValidator
        Dim __ctrl As New TC.RegularExpressionValidator()
        Me.RegularExpressionValidatorPrivateNetworkIp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorPrivateNetworkIp"
        __ctrl.ControlToValidate = "TextBoxPrivateNetworkIp"
        __ctrl.ErrorMessage = "The server's private network IP is not valid."
        __ctrl.SetFocusOnError = True
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.ValidationExpression = "\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSecurePort() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelSecurePort = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelSecurePort"
        __ctrl.Text = "Secure Port:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxSecurePort() As TC.NumericTextBox
        Dim __ctrl As New TC.NumericTextBox()
        Me.NumericTextBoxSecurePort = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxSecurePort"
        __ctrl.ToolTip = "The port used by the TCAdmin monitor for secure connections."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelStandardPort() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelStandardPort = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStandardPort"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Standard Port:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxStandardPort() As TC.NumericTextBox
        Dim __ctrl As New TC.NumericTextBox()
        Me.NumericTextBoxStandardPort = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxStandardPort"
        __ctrl.ToolTip = "The port used by the TCAdmin monitor for standard connections. This port is used for http uploads and downloads."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCompareValidatorMonitorPorts() As TC.CompareValidator
        Dim __ctrl As New TC.CompareValidator()
        Me.CompareValidatorMonitorPorts = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CompareValidatorMonitorPorts"
        __ctrl.ControlToCompare = "NumericTextBoxStandardPort"
        __ctrl.ControlToValidate = "NumericTextBoxSecurePort"
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.Operator = ValidationCompareOperator.NotEqual
        __ctrl.ErrorMessage = "The secure and standard ports should not be the same."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBindAllIps() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxBindAllIps = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxBindAllIps"
        __ctrl.Checked = True
        __ctrl.Text = "Bind to all IP addresses"
        __ctrl.ToolTip = "Specify if the TCAdmin monitor should bind to all IPs. If this server has a private network enable this option so it can communicate and download/upload files with other monitors without using the internet connection."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelName() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelName"
        __ctrl.Text = "Name:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServerName() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxServerName = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxServerName"
        __ctrl.MaxLength = 100
        __ctrl.ToolTip = "The name used to identify this server."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelOwnerId() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelOwnerId = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelOwnerId"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Owner:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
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
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingId() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelBillingId = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBillingId"
        __ctrl.Text = "Billing Id:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxBillingId() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxBillingId = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxBillingId"
        __ctrl.MaxLength = 25
        __ctrl.ToolTip = "The service's id in your billing software."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingStatus() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelBillingStatus = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBillingStatus"
        __ctrl.Text = "Billing Status:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBillingStatus() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListBillingStatus = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListBillingStatus"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.ToolTip = "The service's status in your billing software."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderBillingInfo() As TC.PlaceHolder
        Dim __ctrl As New TC.PlaceHolder()
        Me.PlaceHolderBillingInfo = __ctrl
        __ctrl.ID = "PlaceHolderBillingInfo"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelOwnerId())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlUsersServerOwner())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelBillingId())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxBillingId())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelBillingStatus())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListBillingStatus())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMonitorAffinity() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMonitorAffinity = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMonitorAffinity"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Monitor Affinity:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMonitorAffinity())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMonitorAffinity() As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim __ctrl As New interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        Me.MonitorAffinity = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "MonitorAffinity"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRestartMonitorForAffinity() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelRestartMonitorForAffinity = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRestartMonitorForAffinity"
        __ctrl.EnableViewState = True
        __ctrl.Text = "You must restart the monitor before setting the affinity"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlMonitorAffinity())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelRestartMonitorForAffinity())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control4())
        __ctrl.Add(Me.__BuildControl__control5())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRMonitorAffinity() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.TRMonitorAffinity = __ctrl
        __ctrl.ID = "TRMonitorAffinity"
        Me.__BuildControl__control3(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMonitorPriority() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMonitorPriority = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMonitorPriority"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Monitor Priority:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMonitorPriority() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListMonitorPriority = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListMonitorPriority"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ProcessPriorityClass"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomThumbPrint() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomThumbPrint = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomThumbPrint"
        __ctrl.Text = "Custom Thumbprint:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomThumbPrint())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomThumbPrint() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomThumbPrint = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomThumbPrint"
        __ctrl.MaxLength = 100
        __ctrl.ToolTip = "Use this field to configure a custom certificate for the remote server. The certificate must already be installed. This can be used to configure the monitor to use a wildcard certificate."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomThumbPrint())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control7())
        __ctrl.Add(Me.__BuildControl__control8())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRCustomThumbPrint() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.TRCustomThumbPrint = __ctrl
        __ctrl.ID = "TRCustomThumbPrint"
        __ctrl.Visible = False
        Me.__BuildControl__control6(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewServerInformation() As RadPageView
        Dim __ctrl As New RadPageView()
        Me.PageViewServerInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewServerInformation"
        __ctrl.Selected = True
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8768, 343, True))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxIsMaster())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnabled())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelDatacenter())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListDatacenter())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelPrivateNetwork())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListPrivateNetwork())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelOperatingSystem())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListOperatingSystem())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMonitorIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxPrimaryIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorPrimaryIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidatorPrimaryIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelFirewallIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxFirewallIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
        __parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator1())
        __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelPrivateNetworkIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxPrivateNetworkIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
        __parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidatorPrivateNetworkIp())
        __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelSecurePort())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxSecurePort())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelStandardPort())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxStandardPort())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
        __parser.AddParsedSubObject(Me.__BuildControlCompareValidatorMonitorPorts())
        __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxBindAllIps())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelName())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxServerName())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlPlaceHolderBillingInfo())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlTRMonitorAffinity())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMonitorPriority())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListMonitorPriority())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlTRCustomThumbPrint())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlRecordInformation1())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVirtualServerCheckInterval() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelVirtualServerCheckInterval = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVirtualServerCheckInterval"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Check Interval:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxVirtualServerCheckInterval() As TC.NumericTextBox
        Dim __ctrl As New TC.NumericTextBox()
        Me.NumericTextBoxVirtualServerCheckInterval = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxVirtualServerCheckInterval"
        __ctrl.ToolTip = "The <b>seconds</b> between checks. The default is 1 minute (60 seconds). Set to 0 to disable. The monitor must be restarted for the change to take effect."
        __ctrl.Value = 60.0R
        Me.__BuildControl__control9(__ctrl.NumberFormat)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMemoryLimitActions() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMemoryLimitActions = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMemoryLimitActions"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Memory Limit Actions:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMemoryLimitActions() As TC.PlaceHolder
        Dim __ctrl As New TC.PlaceHolder()
        Me.PlaceHolderMemoryLimitActions = __ctrl
        __ctrl.ID = "PlaceHolderMemoryLimitActions"
        __ctrl.FlagColumns = 4
        __ctrl.ToolTip = "The actions to take when the virtual server is using more memory than assigned."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMemoryLimitUserTemplate() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMemoryLimitUserTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelMemoryLimitUserTemplate"
        __ctrl.Text = "User Mail Template:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMemoryLimitUserTemplate() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListMemoryLimitUserTemplate = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListMemoryLimitUserTemplate"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "UniqueKeyValue"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMemoryLimitAdminTemplate() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMemoryLimitAdminTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelMemoryLimitAdminTemplate"
        __ctrl.Text = "Admin Mail Template:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMemoryLimitAdminTemplate() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListMemoryLimitAdminTemplate = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListMemoryLimitAdminTemplate"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "UniqueKeyValue"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxMemoryDetections() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMaxMemoryDetections = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelMaxMemoryDetections"
        __ctrl.Text = "Max Memory Detections:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxMemoryDetections() As TC.NumericTextBox
        Dim __ctrl As New TC.NumericTextBox()
        Me.NumericTextBoxMaxMemoryDetections = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMaxMemoryDetections"
        __ctrl.ToolTip = "The maximum number of allowed memory detections. Set to 0 to disable."
        __ctrl.Value = 3.0R
        Me.__BuildControl__control10(__ctrl.NumberFormat)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxMemoryDetectionsActions() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMaxMemoryDetectionsActions = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaxMemoryDetectionsActions"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Max Memory Detections Actions:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMaxMemoryDetectionsActions() As TC.PlaceHolder
        Dim __ctrl As New TC.PlaceHolder()
        Me.PlaceHolderMaxMemoryDetectionsActions = __ctrl
        __ctrl.ID = "PlaceHolderMaxMemoryDetectionsActions"
        __ctrl.FlagColumns = 4
        __ctrl.ToolTip = "The actions to take when the number of memory detections reaches the maximum allowed."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxMemoryDetectionsUserTemplate() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMaxMemoryDetectionsUserTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelMaxMemoryDetectionsUserTemplate"
        __ctrl.Text = "User Mail Template:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMaxMemoryDetectionsUserTemplate() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListMaxMemoryDetectionsUserTemplate = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListMaxMemoryDetectionsUserTemplate"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "UniqueKeyValue"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxMemoryDetectionsAdminTemplate() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelMaxMemoryDetectionsAdminTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelMaxMemoryDetectionsAdminTemplate"
        __ctrl.Text = "Admin Mail Template:"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMaxMemoryDetectionsAdminTemplate() As TC.DropDownList
        Dim __ctrl As New TC.DropDownList()
        Me.DropDownListMaxMemoryDetectionsAdminTemplate = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListMaxMemoryDetectionsAdminTemplate"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "UniqueKeyValue"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageViewVirtualServerInformation() As RadPageView
        Dim __ctrl As New RadPageView()
        Me.RadPageViewVirtualServerInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadPageViewVirtualServerInformation"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9111, 279, True))
        __parser.AddParsedSubObject(Me.__BuildControlLabelVirtualServerCheckInterval())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxVirtualServerCheckInterval())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMemoryLimitActions())
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlPlaceHolderMemoryLimitActions())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMemoryLimitUserTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListMemoryLimitUserTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMemoryLimitAdminTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListMemoryLimitAdminTemplate())
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9390, 256, True))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMaxMemoryDetections())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxMaxMemoryDetections())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMaxMemoryDetectionsActions())
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlPlaceHolderMaxMemoryDetectionsActions())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMaxMemoryDetectionsUserTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListMaxMemoryDetectionsUserTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelMaxMemoryDetectionsAdminTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlDropDownListMaxMemoryDetectionsAdminTemplate())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWindowsFirewallSupport() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxWindowsFirewallSupport = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxWindowsFirewallSupport"
        __ctrl.Text = "Enable support for Windows Firewall"
        __ctrl.ToolTip = "If enabled, required ports will be opened in Windows Firewall automatically."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxWindowsFirewallSupport())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control12())
        __ctrl.Add(Me.__BuildControl__control13())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRWindowsFirewall() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.TRWindowsFirewall = __ctrl
        __ctrl.ID = "TRWindowsFirewall"
        Me.__BuildControl__control11(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxuPnPRouterSupport() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxuPnPRouterSupport = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxuPnPRouterSupport"
        __ctrl.Text = "Enable support for uPnP port forwarding"
        __ctrl.ToolTip = "If enabled, required ports will be forward in the router/firewall automatically. The monitor and service manager must be restarted for the change to take effect.<br/><span style='color:red;'>Only enable if the server is behind a router or hardware firewall with uPnP enabled. </span>"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelKeepAlive() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelKeepAlive = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelKeepAlive"
        __ctrl.Text = "Keep Alive:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonUseGlobalKeepAlive() As TC.RadioButton
        Dim __ctrl As New TC.RadioButton()
        Me.RadioButtonUseGlobalKeepAlive = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonUseGlobalKeepAlive"
        __ctrl.Text = "Default"
        __ctrl.GroupName = "KeepAlive"
        __ctrl.ToolTip = "Use the connecting server's setting specified in TCAdminMonitor.exe.config. Default setting is enabled."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadiotButtonEnableKeepAlive() As TC.RadioButton
        Dim __ctrl As New TC.RadioButton()
        Me.RadiotButtonEnableKeepAlive = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadiotButtonEnableKeepAlive"
        __ctrl.Text = "Enable"
        __ctrl.GroupName = "KeepAlive"
        __ctrl.ToolTip = "Enable keep-alive on all connections to this server. This improves performance but can cause errors on some networks."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDisableKeepAlive() As TC.RadioButton
        Dim __ctrl As New TC.RadioButton()
        Me.RadioButtonDisableKeepAlive = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonDisableKeepAlive"
        __ctrl.Text = "Disable"
        __ctrl.GroupName = "KeepAlive"
        __ctrl.ToolTip = "Enable keep-alive on all connections to this server."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewFirewallInformation() As RadPageView
        Dim __ctrl As New RadPageView()
        Me.PageViewFirewallInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewFirewallInformation"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlTRWindowsFirewall())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxuPnPRouterSupport())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelKeepAlive())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlRadioButtonUseGlobalKeepAlive())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlRadiotButtonEnableKeepAlive())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlRadioButtonDisableKeepAlive())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnablePublicWebsite() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxEnablePublicWebsite = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnablePublicWebsite"
        __ctrl.Text = "Enable the control panel website"
        __ctrl.ToolTip = "Enable the TCAdmin website on this server."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnablePublicWebsite())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control15())
        __ctrl.Add(Me.__BuildControl__control16())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTREnableWebsite() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.TREnableWebsite = __ctrl
        __ctrl.ID = "TREnableWebsite"
        Me.__BuildControl__control14(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableBasicAuth() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxEnableBasicAuth = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableBasicAuth"
        __ctrl.Text = "Enable basic authentication"
        __ctrl.ToolTip = "If checked, the website will use basic authentication instead of the default login page.<br/><span style='color:red;'>Some browsers (Opera, Chrome) are not able to log out when logged in with basic authentication. The only way to log out with these browsers is by closing all browser windows.</span>"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableBasicAuth())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control18())
        __ctrl.Add(Me.__BuildControl__control19())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBasicAuthentication() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.TRBasicAuthentication = __ctrl
        __ctrl.ID = "TRBasicAuthentication"
        __ctrl.Visible = False
        Me.__BuildControl__control17(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRealm() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelRealm = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRealm"
        __ctrl.Text = "Realm:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelRealm())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRealm() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxRealm = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxRealm"
        __ctrl.Text = "TCAdmin Control Panel"
        __ctrl.ToolTip = "The realm used for basic authentication."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorRealm() As TC.RequiredFieldValidator
        Dim __ctrl As New TC.RequiredFieldValidator()
        Me.RequiredFieldValidatorRealm = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorRealm"
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxRealm"
        __ctrl.ValidationGroup = "Server"
        __ctrl.ErrorMessage = "The realm is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As HtmlTableCell
        Dim __ctrl As New HtmlTableCell("td")
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxRealm())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorRealm())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(Me.__BuildControl__control21())
        __ctrl.Add(Me.__BuildControl__control22())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRRealm() As HtmlTableRow
        Dim __ctrl As New HtmlTableRow()
        Me.TRRealm = __ctrl
        __ctrl.ID = "TRRealm"
        __ctrl.Visible = False
        Me.__BuildControl__control20(__ctrl.Cells)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelLogOutUrl() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelLogOutUrl = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelLogOutUrl"
        __ctrl.Text = "Logout Url:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxLogOutUrl() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxLogOutUrl = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxLogOutUrl"
        __ctrl.Text = "~/Interface/Base/Login.aspx"
        __ctrl.ToolTip = "The url where the user is redirected after logging out. This can be overridden per theme. The default url is the login page (~/Interface/base/Login.aspx)."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorLogOutUrl() As TC.RequiredFieldValidator
        Dim __ctrl As New TC.RequiredFieldValidator()
        Me.RequiredFieldValidatorLogOutUrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorLogOutUrl"
        __ctrl.Display = ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxLogOutUrl"
        __ctrl.ValidationGroup = "Server"
        __ctrl.ErrorMessage = "The logout url is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebProxyIp() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelWebProxyIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWebProxyIp"
        __ctrl.Text = "Web Proxy IP:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWebProxyIp() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxWebProxyIp = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxWebProxyIp"
        __ctrl.ToolTip = "This is a global setting that applies to all servers. If the control panel is accessed through a custom proxy enter the IP. Specify multiple IPs seperated by comma. Leave blank to enable support for Cloudflare DDoS protection."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebProxyIpHeader() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelWebProxyIpHeader = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWebProxyIpHeader"
        __ctrl.Text = "Web Proxy IP Header:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWebProxyIpHeader() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxWebProxyIpHeader = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxWebProxyIpHeader"
        __ctrl.ToolTip = "This is a global setting that applies to all servers. Enter the name of the HTTP header that has the client IP. Leave blank to enable support for Cloudflare DDoS protection."
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWebProxyDebug() As TC.CheckBox
        Dim __ctrl As New TC.CheckBox()
        Me.CheckBoxWebProxyDebug = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxWebProxyDebug"
        __ctrl.Text = "Enable web proxy debugging"
        __ctrl.ToolTip = "This is a global setting that applies to all servers. If checked, a log named Logs\Web\(date)-webproxy.log will be created with debugging information for each web proxy request.</span>"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewWebSiteInformation() As RadPageView
        Dim __ctrl As New RadPageView()
        Me.PageViewWebSiteInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewWebSiteInformation"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlTREnableWebsite())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlTRBasicAuthentication())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlTRRealm())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelLogOutUrl())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxLogOutUrl())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorLogOutUrl())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelWebProxyIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxWebProxyIp())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelWebProxyIpHeader())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxWebProxyIpHeader())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __parser.AddParsedSubObject(Me.__BuildControlCheckBoxWebProxyDebug())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField1() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField1 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField1"
        __ctrl.Text = "Custom Field 1:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField1() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField1 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField2() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField2 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField2"
        __ctrl.Text = "Custom Field 2:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField2() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField2 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField2"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField3() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField3 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField3"
        __ctrl.Text = "Custom Field 3:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField3() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField3 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField3"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField4() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField4 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField4"
        __ctrl.Text = "Custom Field 4:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField4() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField4 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField4"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField5() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField5 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField5"
        __ctrl.Text = "Custom Field 5:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField5() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField5 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField5"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField6() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField6 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField6"
        __ctrl.Text = "Custom Field 6:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField6() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField6 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField6"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField7() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField7 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField7"
        __ctrl.Text = "Custom Field 7:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField7() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField7 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField7"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField8() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField8 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField8"
        __ctrl.Text = "Custom Field 8:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField8() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField8 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField8"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField9() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField9 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField9"
        __ctrl.Text = "Custom Field 9:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField9() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField9 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField9"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField10() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField10 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField10"
        __ctrl.Text = "Custom Field 10:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField10() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField10 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField10"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField11() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField11 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField11"
        __ctrl.Text = "Custom Field 11:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField11() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField11 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField11"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField12() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField12 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField12"
        __ctrl.Text = "Custom Field 12:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField12() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField12 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField12"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField13() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField13 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField13"
        __ctrl.Text = "Custom Field 13:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField13() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField13 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField13"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField14() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField14 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField14"
        __ctrl.Text = "Custom Field 14:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField14() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField14 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField14"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomField15() As TC.Label
        Dim __ctrl As New TC.Label()
        Me.LabelCustomField15 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomField15"
        __ctrl.Text = "Custom Field 15:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomField15() As TC.TextBox
        Dim __ctrl As New TC.TextBox()
        Me.TextBoxCustomField15 = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomField15"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewServerCustomFields() As RadPageView
        Dim __ctrl As New RadPageView()
        Me.PageViewServerCustomFields = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewServerCustomFields"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9646, 311, True))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField1())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField1())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField2())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField2())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField3())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField3())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField4())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField4())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField5())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField5())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField6())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField6())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField7())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField7())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField8())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField8())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField9())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField9())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField10())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField10())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField11())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField11())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField12())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField12())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField13())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField13())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField14())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField14())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlLabelCustomField15())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __parser.AddParsedSubObject(Me.__BuildControlTextBoxCustomField15())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageServerDetails() As RadMultiPage
        Dim __ctrl As New RadMultiPage()
        Me.RadMultiPageServerDetails = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageServerDetails"
        __ctrl.SelectedIndex = 0
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlPageViewServerInformation())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlRadPageViewVirtualServerInformation())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlPageViewFirewallInformation())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlPageViewWebSiteInformation())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlPageViewServerCustomFields())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TC.Panel
        Dim __ctrl As New TC.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlRadTabStripServerDetails())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        __parser.AddParsedSubObject(Me.__BuildControlRadMultiPageServerDetails())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_serverdetails_ascx)
        __ctrl.DynamicTabsType = "ServerDetails"
        __ctrl.DynamicTabsTabStrip = "RadTabStripServerDetails"
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
