<%@ Control Language="vb" AutoEventWireup="false" EnableTheming="True" Inherits="Web.Base.ServerDetails" DynamicTabsType="ServerDetails" DynamicTabsTabStrip="RadTabStripServerDetails" %>
<%@ Register TagPrefix="tc" TagName="Users" Src="~/Interface/Base/UserControls/ObjectSelection/Users.ascx" %>
<%@ Register TagPrefix="tc" TagName="ServiceAffinity" Src="~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx" %>
<%@ Register TagPrefix="tc" TagName="TabToolBar" Src="~/Interface/Base/UserControls/TabToolBar.ascx" %>
<%@ Register tagprefix="tc" tagname="RecordInformation" src="~/Interface/Base/UserControls/RecordInformation.ascx" %>
<tc:Panel runat="server" SkinID="Panel" ID="PanelContainer" IsHeaderContainer="True">
<div>
    <telerik:RadTabStrip runat="server" SkinID="RadTabStrip" ID="RadTabStripServerDetails" MultiPageID="RadMultiPageServerDetails" SelectedIndex="0" ValidationGroup="Server">
        <tabs>
            <telerik:RadTab Text="Server Settings" PageViewID="PageViewServerInformation" runat="server" id="TabServerInfo"/>
            <telerik:RadTab Text="Virtual Server Settings" PageViewID="PageViewVirtualServerInformation" runat="server" id="TabVirtualServerInfo"/>
            <telerik:RadTab Text="Router/Firewall Settings" PageViewID="PageViewFirewallInformation" runat="server" id="TabFirewallInfo"/>
            <telerik:RadTab Text="Web Site Settings" PageViewID="PageViewWebSiteInformation" runat="server" id="TabWebSiteInfo"/>
            <telerik:RadTab Text="Custom Fields" PageViewID="PageViewServerCustomFields" runat="server" id="TabServerCustomFields"/>    
        </tabs>
    </telerik:RadTabStrip>
    <tc:TabToolBar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
<telerik:RadMultiPage runat="server" SkinID="RadMultiPage" ID="RadMultiPageServerDetails" SelectedIndex="0">
    <telerik:RadPageView runat="server" SkinID="RadPageView" ID="PageViewServerInformation" Selected="True">
        <!--START Server Information-->
        <table cellspacing="0" cellpadding="0" border="0" class="Table">
            <tr>
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" ID="CheckBoxIsMaster" Text="Is the master server" Enabled="false" ToolTip="Specifies if this server is the master. The master server is able to send commands to all servers and handles licensing."></tc:CheckBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" id="CheckBoxEnabled" Checked="True" Text="Enabled" ToolTip="Enable or disable this server. If it is disabled all the services located in this server will not be visible in the control panel."></tc:CheckBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelDatacenter" enableviewstate="False" Text="Datacenter:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" ID="DropDownListDatacenter" DataTextField="Name" DataValueField="DatacenterId" ToolTip="The datacenter where the server is located."></tc:DropDownList>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelPrivateNetwork" enableviewstate="False" Text="Private Network:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" ID="DropDownListPrivateNetwork" DataTextField="Name" DataValueField="PrivateNetworkId" ToolTip="The server's private network."></tc:DropDownList>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelOperatingSystem" enableviewstate="False" Text="Operating System:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListOperatingSystem" EnumAssembly="TCAdmin.SDK" EnumType="TCAdmin.SDK.Resources.Objects.OperatingSystem" ToolTip="The operating system running on the server." AutoPostBack="True" validationgroup="Server" />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelMonitorIp" Text="Primary IP:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxPrimaryIp" DefaultFocus="True" ToolTip="The server's primary IP. This IP must be configured in the server's network settings." />
                    <div class="Validator">
                        <tc:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorPrimaryIp" Display="Dynamic" ControlToValidate="TextBoxPrimaryIp" ValidationGroup="Server" ErrorMessage="The server's primary IP is required." SetFocusOnError="True" />
                        <tc:RegularExpressionValidator runat="server" ID="RegularExpressionValidatorPrimaryIp" ControlToValidate="TextBoxPrimaryIp" ErrorMessage="The server's primary IP is not valid." SetFocusOnError="True" Display="Dynamic" ValidationGroup="Server" ValidationExpression="\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b" />
                    </div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelFirewallIp" enableviewstate="False" Text="Firewall IP:" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxFirewallIp" ToolTip="If this server is behind a hardware firewall enter the external IP. Leave blank if there is no hardware firewall configured." />
                    <div class="Validator"><tc:RegularExpressionValidator runat="server" ID="RegularExpressionValidator1" ControlToValidate="TextBoxFirewallIp" ErrorMessage="The server's firewall IP is not valid." SetFocusOnError="True" Display="Dynamic" ValidationGroup="Server" ValidationExpression="\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b" /></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelPrivateNetworkIp" enableviewstate="False" Text="Private Network IP:" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxPrivateNetworkIp" ToolTip="If this server has a private network enter the private network IP. Leave blank if it doesn't have a private network. The monitor will communicate with other servers in the same private network using this IP." />
                    <div class="Validator"><tc:RegularExpressionValidator runat="server" ID="RegularExpressionValidatorPrivateNetworkIp" ControlToValidate="TextBoxPrivateNetworkIp" ErrorMessage="The server's private network IP is not valid." SetFocusOnError="True" Display="Dynamic" ValidationGroup="Server" ValidationExpression="\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b" /></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelSecurePort" Text="Secure Port:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:NumericTextBox runat="server" SkinID="NumericTextBoxUInt" ID="NumericTextBoxSecurePort" ToolTip="The port used by the TCAdmin monitor for secure connections." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelStandardPort" enableviewstate="False" Text="Standard Port:" />
                </td>
                <td class="FieldValue">
                    <tc:NumericTextBox runat="server" SkinID="NumericTextBoxUInt" ID="NumericTextBoxStandardPort" ToolTip="The port used by the TCAdmin monitor for standard connections. This port is used for http uploads and downloads." />
                    <div class="Validator"><tc:CompareValidator runat="server" ID="CompareValidatorMonitorPorts" ControlToCompare="NumericTextBoxStandardPort" ControlToValidate="NumericTextBoxSecurePort" Display="Dynamic" ValidationGroup="Server" Operator="NotEqual" ErrorMessage="The secure and standard ports should not be the same." SetFocusOnError="True" /></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" id="CheckBoxBindAllIps" Checked="True" Text="Bind to all IP addresses" ToolTip="Specify if the TCAdmin monitor should bind to all IPs. If this server has a private network enable this option so it can communicate and download/upload files with other monitors without using the internet connection."></tc:CheckBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelName" Text="Name:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxServerName" MaxLength="100" ToolTip="The name used to identify this server." />
                </td>
            </tr>
            <tc:PlaceHolder runat="server" ID="PlaceHolderBillingInfo">
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelOwnerId" enableviewstate="False" Text="Owner:" />
                    </td>
                    <td class="FieldValue">
                        <tc:Users runat="server" ID="UsersServerOwner" EnableShowAll="False" ShowCurrentUser="False" ShowSubAdmins="False" ShowAdmins="False" SkipSecurityOnBind="True" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelBillingId" Text="Billing Id:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxBillingId" MaxLength="25" ToolTip="The service's id in your billing software." />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelBillingStatus" Text="Billing Status:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListBillingStatus" EnumType="TCAdmin.SDK.Resources.Objects.BillingStatus" EnumAssembly="TCAdmin.SDK" ToolTip="The service's status in your billing software." />
                    </td>
                </tr>
            </tc:PlaceHolder>
            <tr id="TRMonitorAffinity" runat="server">
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelMonitorAffinity" enableviewstate="False" text="Monitor Affinity:" />
                </td>
                <td class="FieldValue">
                    <tc:ServiceAffinity runat="server" ID="MonitorAffinity" />
                    <tc:Label runat="server" SkinID="Label" ID="LabelRestartMonitorForAffinity" enableviewstate="True" text="You must restart the monitor before setting the affinity" Visible="False"/>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelMonitorPriority" enableviewstate="False" Text="Monitor Priority:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListMonitorPriority" EnumAssembly="TCAdmin.SDK" EnumType="TCAdmin.SDK.Resources.Objects.ProcessPriorityClass" />
                </td>
            </tr>
            <tr runat="server" id="TRCustomThumbPrint" visible="False">
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelCustomThumbPrint" Text="Custom Thumbprint:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomThumbPrint" MaxLength="100" ToolTip="Use this field to configure a custom certificate for the remote server. The certificate must already be installed. This can be used to configure the monitor to use a wildcard certificate." />
                </td>
            </tr>
            <tc:recordinformation runat="server" ID="RecordInformation1" />
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
    </telerik:RadPageView>
    <telerik:RadPageView runat="server" SkinID="RadPageView" ID="RadPageViewVirtualServerInformation">
        <!--START Virtual Information-->
        <table cellspacing="0" cellpadding="0" border="0" class="Table">
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelVirtualServerCheckInterval" enableviewstate="False" Text="Check Interval:" />
                </td>
                <td class="FieldValue">
                    <tc:NumericTextBox runat="server" SkinID="NumericTextBoxUInt" ID="NumericTextBoxVirtualServerCheckInterval" ToolTip="The <b>seconds</b> between checks. The default is 1 minute (60 seconds). Set to 0 to disable. The monitor must be restarted for the change to take effect." value="60">
                        <NumberFormat AllowRounding="True" />
                    </tc:NumericTextBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName"><tc:Label runat="server" SkinID="Label" ID="LabelMemoryLimitActions" enableviewstate="False" Text="Memory Limit Actions:" /></td>
                <td class="FieldValue">
                    <tc:PlaceHolder runat="server" ID="PlaceHolderMemoryLimitActions" FlagColumns="4" ToolTip="The actions to take when the virtual server is using more memory than assigned." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" enableviewstate="False" ID="LabelMemoryLimitUserTemplate" Text="User Mail Template:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListMemoryLimitUserTemplate" DataTextField="Name" DataValueField="UniqueKeyValue"></tc:DropDownList>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" enableviewstate="False" ID="LabelMemoryLimitAdminTemplate" Text="Admin Mail Template:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListMemoryLimitAdminTemplate" DataTextField="Name" DataValueField="UniqueKeyValue"></tc:DropDownList>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" enableviewstate="False" ID="LabelMaxMemoryDetections" Text="Max Memory Detections:" />
                </td>
                <td class="FieldValue">
                    <tc:NumericTextBox runat="server" SkinID="NumericTextBoxUInt" ID="NumericTextBoxMaxMemoryDetections" ToolTip="The maximum number of allowed memory detections. Set to 0 to disable." value="3">
                        <NumberFormat AllowRounding="True" />
                    </tc:NumericTextBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName"><tc:Label runat="server" SkinID="Label" ID="LabelMaxMemoryDetectionsActions" enableviewstate="False" Text="Max Memory Detections Actions:" /></td>
                <td class="FieldValue">
                    <tc:PlaceHolder runat="server" ID="PlaceHolderMaxMemoryDetectionsActions" FlagColumns="4" ToolTip="The actions to take when the number of memory detections reaches the maximum allowed." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" enableviewstate="False" ID="LabelMaxMemoryDetectionsUserTemplate" Text="User Mail Template:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListMaxMemoryDetectionsUserTemplate" DataTextField="Name" DataValueField="UniqueKeyValue"></tc:DropDownList>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" enableviewstate="False" ID="LabelMaxMemoryDetectionsAdminTemplate" Text="Admin Mail Template:" />
                </td>
                <td class="FieldValue">
                    <tc:DropDownList runat="server" SkinID="DropDownList" ID="DropDownListMaxMemoryDetectionsAdminTemplate" DataTextField="Name" DataValueField="UniqueKeyValue"></tc:DropDownList>
                </td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
    </telerik:RadPageView>
    <telerik:RadPageView runat="server" SkinID="RadPageView" ID="PageViewFirewallInformation">
        <table cellspacing="0" cellpadding="0" border="0" class="Table">
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
            <tr runat="server" id="TRWindowsFirewall">
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" ID="CheckBoxWindowsFirewallSupport" Text="Enable support for Windows Firewall" ToolTip="If enabled, required ports will be opened in Windows Firewall automatically."></tc:CheckBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" id="CheckBoxuPnPRouterSupport" Text="Enable support for uPnP port forwarding" ToolTip="If enabled, required ports will be forward in the router/firewall automatically. The monitor and service manager must be restarted for the change to take effect.<br/><span style='color:red;'>Only enable if the server is behind a router or hardware firewall with uPnP enabled. </span>"></tc:CheckBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelKeepAlive" Text="Keep Alive:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:RadioButton runat="server" ID="RadioButtonUseGlobalKeepAlive" Text="Default" GroupName="KeepAlive" ToolTip="Use the connecting server's setting specified in TCAdminMonitor.exe.config. Default setting is enabled." />
                    <tc:RadioButton runat="server" ID="RadiotButtonEnableKeepAlive" Text="Enable" GroupName="KeepAlive" ToolTip="Enable keep-alive on all connections to this server. This improves performance but can cause errors on some networks." />
                    <tc:RadioButton runat="server" ID="RadioButtonDisableKeepAlive" Text="Disable" GroupName="KeepAlive" ToolTip="Enable keep-alive on all connections to this server." />
                </td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
    </telerik:RadPageView>
    <telerik:RadPageView runat="server" SkinID="RadPageView" ID="PageViewWebSiteInformation">
        <table cellspacing="0" cellpadding="0" border="0" class="Table">
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
            <tr runat="server" id="TREnableWebsite">
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" id="CheckBoxEnablePublicWebsite" Text="Enable the control panel website" ToolTip="Enable the TCAdmin website on this server."></tc:CheckBox>
                </td>
            </tr>
            <tr runat="server" id="TRBasicAuthentication" visible="False">
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" ID="CheckBoxEnableBasicAuth" Text="Enable basic authentication" ToolTip="If checked, the website will use basic authentication instead of the default login page.<br/><span style='color:red;'>Some browsers (Opera, Chrome) are not able to log out when logged in with basic authentication. The only way to log out with these browsers is by closing all browser windows.</span>"></tc:CheckBox>
                </td>
            </tr>
            <tr id="TRRealm" runat="server" visible="False">
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelRealm" Text="Realm:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxRealm" Text="TCAdmin Control Panel" ToolTip="The realm used for basic authentication." />
                    <div class="Validator">
                        <tc:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorRealm" Display="Dynamic" ControlToValidate="TextBoxRealm" ValidationGroup="Server" ErrorMessage="The realm is required." SetFocusOnError="True" />
                    </div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelLogOutUrl" Text="Logout Url:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxLogOutUrl" Text="~/Interface/Base/Login.aspx" ToolTip="The url where the user is redirected after logging out. This can be overridden per theme. The default url is the login page (~/Interface/base/Login.aspx)." />
                    <div class="Validator">
                        <tc:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorLogOutUrl" Display="Dynamic" ControlToValidate="TextBoxLogOutUrl" ValidationGroup="Server" ErrorMessage="The logout url is required." SetFocusOnError="True" />
                    </div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelWebProxyIp" Text="Web Proxy IP:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxWebProxyIp" ToolTip="This is a global setting that applies to all servers. If the control panel is accessed through a custom proxy enter the IP. Specify multiple IPs seperated by comma. Leave blank to enable support for Cloudflare DDoS protection." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tc:Label runat="server" SkinID="Label" ID="LabelWebProxyIpHeader" Text="Web Proxy IP Header:" enableviewstate="False" />
                </td>
                <td class="FieldValue">
                    <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxWebProxyIpHeader" ToolTip="This is a global setting that applies to all servers. Enter the name of the HTTP header that has the client IP. Leave blank to enable support for Cloudflare DDoS protection." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tc:CheckBox runat="server" SkinID="CheckBox" ID="CheckBoxWebProxyDebug" Text="Enable web proxy debugging" ToolTip="This is a global setting that applies to all servers. If checked, a log named Logs\Web\(date)-webproxy.log will be created with debugging information for each web proxy request.</span>" />
                </td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
    </telerik:RadPageView>
    <telerik:RadPageView runat="server" SkinID="RadPageView" ID="PageViewServerCustomFields">
        <!--START Custom Fields-->
        <table cellspacing="0" cellpadding="0" border="0" class="Table">
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField1" Text="Custom Field 1:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField1" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField2" Text="Custom Field 2:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField2" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField3" Text="Custom Field 3:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField3" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField4" Text="Custom Field 4:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField4" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField5" Text="Custom Field 5:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField5" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField6" Text="Custom Field 6:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField6" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField7" Text="Custom Field 7:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField7" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField8" Text="Custom Field 8:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField8" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField9" Text="Custom Field 9:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField9" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField10" Text="Custom Field 10:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField10" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField11" Text="Custom Field 11:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField11" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField12" Text="Custom Field 12:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField12" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField13" Text="Custom Field 13:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField13" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField14" Text="Custom Field 14:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField14" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tc:Label runat="server" SkinID="Label" ID="LabelCustomField15" Text="Custom Field 15:" enableviewstate="False" />
                    </td>
                    <td class="FieldValue">
                        <tc:TextBox runat="server" SkinID="TextBox" ID="TextBoxCustomField15" />
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
</telerik:RadMultiPage>
</div>
</tc:Panel>
