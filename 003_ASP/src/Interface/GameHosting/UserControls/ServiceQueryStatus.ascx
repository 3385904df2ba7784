<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GameHosting.ServiceQueryStatus1" %>
<%@ Import Namespace="System.Globalization" %>
<%@ Import Namespace="TCAdmin.Web" %>
<%@ Import Namespace="TCAdmin.SDK.Web" %>
<%@ Import Namespace="TCAdmin.SDK.Web.UI" %>
<%@ Import Namespace="TCAdmin.SDK.Objects" %>
<telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server">
</telerik:RadAjaxManagerProxy>
<asp:Panel ID="PanelContainer" SkinID="Panel" IsHeaderContainer="true" runat="server">
    <div>
        <asp:Panel ID="PanelQueryTool" runat="server" Visible="False">
            <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
            <script language="javascript" type="text/javascript">
                function splitValues() {
                    var protocols = $get('<%= DropDownListQueryProtocol.ClientID %>');
                    if (protocols.value != "ts2" & protocols.value != "ts3") {
                        var host = $get('<%= TextBoxGameServerIp.ClientID %>');
                        var port = $find('<%= NumericTextBoxQueryPort.ClientID %>');
                        var split = host.value.split(':');
                        if (split.length != 1) {
                            port.set_value(split[1].toString());
                            host.value = split[0].toString();
                        }
                    }
                }

                function validateQuery() {
                    var protocols = $get('<%= DropDownListQueryProtocol.ClientID %>');
                    if (protocols.value == "ts2" | protocols.value == "ts3") {
                        var host = $get('<%= TextBoxGameServerIp.ClientID %>');
                        var port = $find('<%= NumericTextBoxQueryPort.ClientID %>');
                        var split = host.value.split(':');
                        if (split.length != 2) {
                            host.focus();
                            alert("<%= Message_TeamspeakHostnameFormat %>");
                            return false;
                        }
                    }
                    return true;
                }
            </script>
            </telerik:RadCodeBlock>
            <table>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelGameServerProtocol" EnableViewState="false" SkinID="Label" runat="server" Text="Query Protocol:"></asp:Label>
                    </td>                    
                    <td class="FieldValue">
                        <asp:DropDownList ID="DropDownListQueryProtocol" runat="server" DefaultFocus="True" SkinID="DropDownList" TabIndex="1"
                            ToolTip="Select the type of query used to get the status of the game server.">                  
                        </asp:DropDownList>
                    </td>
                    <td rowspan="3" valign="middle">
                        <asp:Button ID="ButtonQuery" runat="server" Text="Query" SkinID="OKButton" OnClientClick="if(!validateQuery())return;" TabIndex="4" ValidationGroup="QueryTool" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelGameServerIp" EnableViewState="false" SkinID="Label" runat="server" Text="IP or Hostname:"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:TextBox ID="TextBoxGameServerIp" runat="server" onchange="splitValues();" SkinID="TextBox" TabIndex="2"
                            ToolTip="Enter the game server's IP or hostname. <br/><b>To query Teamspeak virtual servers use this format: IP_OR_HOSTNAME:TELNET_PORT</b>">
                        </asp:TextBox>
                        <div class="Validator">
                            <TCAdmin:RequiredFieldValidator ID="RequiredFieldValidatorGameServerIp" ControlToValidate="TextBoxGameServerIp" Display="Dynamic" runat="server"
                                ErrorMessage="The game server's IP is required." SetFocusOnError="True" ValidationGroup="QueryTool"></TCAdmin:RequiredFieldValidator>
                        </div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelGameServerQueryPort" EnableViewState="false" SkinID="Label" runat="server" Text="Query Port:"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:NumericTextBox ID="NumericTextBoxQueryPort" runat="server" SkinID="NumericTextBoxUInt" TabIndex="3"
                        ToolTip="Enter the game server's query port. <br/><b>To query Teamspeak virtual servers enter the port used to join the server.</b>" />
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer">
                    </td>
                </tr>
            </table>
        </asp:Panel>
        <telerik:RadTabStrip runat="server" ID="RadTabStripQueryStatus" SkinID="RadTabStrip" SelectedIndex="2" MultiPageID="RadMultiPageQueryStatus">
            <Tabs>
                <telerik:RadTab ID="TabCurrentActivity" Text="Current Activity" PageViewID="PageViewPlayers"
                    runat="server" Selected="True" />
                <telerik:RadTab ID="TabVariables" Text="Server Variables" PageViewID="PageViewVariables"
                    runat="server" />
                <telerik:RadTab ID="TabHistoricalData" Text="Graphs/History" PageViewID="PageViewHistoricalData"
                    runat="server" />
            </Tabs>
        </telerik:RadTabStrip>
        <div style="width:100%;position:relative;">
        <TCAdmin:TabToolBar ID="TabToolBar1" runat="server" />
        <asp:Panel ID="PanelRCon" runat="server" CssClass="HiddenToolBarPopupPanel ToolBarPopupPanel" Visible="False">
                <asp:Panel ID="PanelRConContainer" runat="server">
                <table class="TCAdmin_ToolBarMenu_Container TwoColumn">
                    <tr class="TCAdmin_MenuItemFirst TCAdmin_MenuItemLast">
                        <td class="TCAdmin_MenuItemIcon_Column">
                            <img id="ImgRConCommand" alt="Execute RCon Command" title="Execute RCon Command"
                                src="/Interface/GameHosting/Images/24x24/RCon.png" /><br />
                        </td>
                        <td class="TCAdmin_MenuItemText_Column">
                            <table>
                                <tr>
                                    <td class="FieldName">
                                        <asp:Label ID="LabelRConCommand" SkinID="Label" runat="server" Text="Command:" EnableViewState="false"></asp:Label>
                                    </td>
                                    <td class="FieldValue">
                                        <asp:TextBox ID="TextBoxRConCommand" SkinID="TextBox" runat="server" onkeydown="if(event.keyCode == 13){RConCommandEnter();event.cancelBubble = true;event.cancel = true;event.returnValue=false;return false;}" ToolTip="Enter the command that you want to execute."></asp:TextBox>
                                        <div class="Validator"><TCAdmin:RequiredFieldValidator ID="RequiredFieldValidatorRConCommand" runat="server" ControlToValidate="TextBoxRConCommand" Display="Dynamic" ValidationGroup="RConCommand" SetFocusOnError="True" ErrorMessage="The command is required."></TCAdmin:RequiredFieldValidator></div>
                                    </td>
                                </tr>
                                <tr id="TRRConPassword" runat="server">
                                    <td class="FieldName">
                                        <asp:Label ID="LabelRConPassword" SkinID="Label" runat="server" Text="Password:" EnableViewState="false"></asp:Label>
                                    </td>
                                    <td class="FieldValue">
                                        <asp:TextBox ID="TextBoxRConPassword" SkinID="TextBox" runat="server" onkeydown="if(event.keyCode == 13){RConCommandEnter();event.cancelBubble = true;event.cancel = true;event.returnValue=false;return false;}" TextMode="Password" ToolTip="Enter the rcon password."></asp:TextBox>
                                    </td>
                                </tr>
                                <tr><!-- Need to use end tag on row here to ensure client side HasClass method works
                                    on IE due to bug in $telerik.$ function -->

                                    <td class="TCAdmin_VerticalSpacer">
                                    </td>
                                </tr>
                                <tr>
                                    <td colspan="2" style="text-align: center;">
                                        <asp:LinkButton ID="LinkButtonExecuteCommand" runat="server" DisableOnSubmit="False" SkinID="LinkButton" Text="[ Execute ]" ValidationGroup="RConCommand"></asp:LinkButton>
                                        <asp:HyperLink ID="HyperLinkCancel" runat="server" NavigateUrl="javascript: void ShowRConDialog();" SkinID="HyperLinkCommand" Text="[ Cancel ]"></asp:HyperLink>
                                    </td>
                                </tr>
                            </table>
                            <TCAdmin:Message ID="MessageRCon" runat="server" UseToolTip="False"></TCAdmin:Message>
                        </td>
                    </tr>
                </table>
                </asp:Panel>
        </asp:Panel>
        </div>
        <asp:Panel ID="PanelStatusSummary" runat="server">
            <table>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelName" runat="server" EnableViewState="false" SkinID="Label" Text="Name:"></asp:Label>
                    </td>
                    <td class="FieldValue" colspan="3">
                        <asp:Label ID="LabelNameDisplay" runat="server" SkinID="Label"></asp:Label>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelMap" runat="server" EnableViewState="false" SkinID="Label" Text="Map:"></asp:Label>
                    </td>
                    <td class="FieldValue" runat="server" id="TDMapDisplay">
                        <asp:Label ID="LabelMapDisplay" runat="server" SkinID="Label"></asp:Label>
                    </td>
                    <td class="FieldName">
                        <asp:Label ID="LabelGameType" runat="server" EnableViewState="false" SkinID="Label" Text="Game Type:"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:Label ID="LabelGameTypeDisplay" runat="server" SkinID="Label"></asp:Label>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelPlayers" runat="server" EnableViewState="false" SkinID="Label"
                            Text="Players:"></asp:Label>
                        <asp:Label ID="LabelMaxPlayers" runat="server" EnableViewState="False" SkinID="Label"
                            Text="Max Players:" Visible="False"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:Label ID="LabelPlayersDisplay" runat="server" SkinID="Label"></asp:Label>
                        <asp:Label ID="LabelPublicPrivate" runat="server" SkinID="Label"></asp:Label>
                    </td>
                    <td class="FieldName">
                        <asp:Label ID="LabelSpectators" runat="server" EnableViewState="false" SkinID="Label"
                            Text="Spectators:"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:Label ID="LabelSpectatorsDisplay" runat="server" SkinID="Label"></asp:Label>
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="4">
                    </td>
                </tr>
            </table>
        </asp:Panel>
    </div>
    <div style="display:block;">
    <telerik:RadMultiPage runat="server" ID="RadMultiPageQueryStatus" SkinID="RadMultiPage" SelectedIndex="2" DontChangeOverFlow="true">
        <telerik:RadPageView ID="PageViewPlayers" runat="server" Selected="True" style="overflow:hidden;" SkinID="RadPageView">
            <TCAdmin:RadGrid ID="GridPlayers" runat="server" AutoGenerateColumns="False" GridLines="None" SkinID="SimpleGrid">
                <ExportSettings>
                    <Pdf FontType="Subset" PaperSize="Letter"></Pdf>
                    <Excel Format="Html" />
                </ExportSettings>                
                <MasterTableView CommandItemDisplay="None" CurrentResetPageIndexAction="SetPageIndexToFirst" Dir="LTR" Frame="Border" TableLayout="Auto">
                    <ExpandCollapseColumn CurrentFilterFunction="NoFilter" FilterListOptions="VaryByDataType" Resizable="False" Visible="False">
                        <HeaderStyle Width="20px" />
                    </ExpandCollapseColumn>
                    <RowIndicatorColumn CurrentFilterFunction="NoFilter" FilterListOptions="VaryByDataType" Visible="False">
                        <HeaderStyle Width="20px" />
                    </RowIndicatorColumn>
                    <Columns>
                        <telerik:GridBoundColumn DataField="Name" HeaderText="Player" UniqueName="Name" HeaderStyle-Width="30%">
                            <HeaderStyle Width="30%" />
                            <ItemStyle HorizontalAlign="Left" />
                        </telerik:GridBoundColumn>
                        <telerik:GridBoundColumn DataField="Score" HeaderText="Score" UniqueName="Score" HeaderStyle-Width="20%">
                            <HeaderStyle Width="20%" />
                        </telerik:GridBoundColumn>
                        <telerik:GridBoundColumn DataField="Ping" HeaderText="Ping" UniqueName="Ping" HeaderStyle-Width="50%">
                            <HeaderStyle Width="50%" />
                        </telerik:GridBoundColumn>
                    </Columns>
                    <EditFormSettings><PopUpSettings ScrollBars="None" /></EditFormSettings>
                </MasterTableView>
                <ClientSettings>
                    <Scrolling AllowScroll="True" UseStaticHeaders="True" />
                    <ClientEvents OnGridCreated="GridCreated" onrowmouseover="onRowMouseOverNoPointer" onrowmouseout="onRowMouseOut" />
                </ClientSettings>
            </TCAdmin:RadGrid>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewVariables" runat="server" style="overflow:hidden;" SkinID="RadPageView">
            <TCAdmin:RadGrid ID="GridVariables" runat="server" AutoGenerateColumns="False" GridLines="None" SkinID="SimpleGrid">
                <ExportSettings>
                    <Pdf FontType="Subset" PaperSize="Letter"></Pdf>
                    <Excel Format="Html" />
                    <Csv ColumnDelimiter="Comma" RowDelimiter="NewLine" />
                </ExportSettings>                
                <MasterTableView CommandItemDisplay="None" CurrentResetPageIndexAction="SetPageIndexToFirst" Dir="LTR" Frame="Border" TableLayout="Auto">
                    <ExpandCollapseColumn CurrentFilterFunction="NoFilter" FilterListOptions="VaryByDataType" Resizable="False" Visible="False">
                        <HeaderStyle Width="20px" />
                    </ExpandCollapseColumn>
                    <RowIndicatorColumn CurrentFilterFunction="NoFilter" FilterListOptions="VaryByDataType" Visible="False">
                        <HeaderStyle Width="20px" />
                    </RowIndicatorColumn>
                    <Columns>
                        <telerik:GridBoundColumn DataField="Key" HeaderText="Name" UniqueName="Name" HeaderStyle-Width="20%">
                            <HeaderStyle Width="20%" />
                            <ItemStyle HorizontalAlign="Left" />
                        </telerik:GridBoundColumn>
                        <telerik:GridTemplateColumn DataField="Value" HeaderText="Value" UniqueName="Value2" HeaderStyle-Width="80%">
                            <HeaderStyle Width="80%" />
                            <ItemStyle HorizontalAlign="Left" />
                            <ItemTemplate>
                                <asp:Label ID="LabelValue" runat="server" HtmlEncode="True" Text = '<%# Convert.ToString(DataBinder.Eval(Container, "DataItem.Value"), CultureInfo.CurrentCulture) %>'></asp:Label>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                    </Columns>
                    <EditFormSettings><PopUpSettings ScrollBars="None" /></EditFormSettings>
                </MasterTableView>
                <ClientSettings>
                    <Scrolling AllowScroll="True" UseStaticHeaders="True" />
                    <ClientEvents OnGridCreated="GridCreated" onrowmouseover="onRowMouseOverNoPointer"  onrowmouseout="onRowMouseOut"  />
                </ClientSettings>
            </TCAdmin:RadGrid>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewHistoricalData" runat="server" SkinID="RadPageView">
            <asp:Panel ID="PanelHistoricalData" runat="server">
            <table>
                <tr>
                    <td class="FieldName">
                        <asp:Label ID="LabelGraphDate" runat="server" EnableViewState="false" SkinID="Label" Text="Date:"></asp:Label></td>
                    <td class="FieldValue" colspan="4">
                        <asp:RadioButton ID="RadioButtonGraphToday" runat="server" AutoPostBack="True" GroupName="GraphType"
                            SkinID="RadioButton" Text="Today" />
                        <asp:RadioButton ID="RadioButtonGraphYesterday" runat="server" AutoPostBack="True"
                            GroupName="GraphType" SkinID="RadioButton" Text="Yesterday" />
                        <asp:RadioButton ID="RadioButtonGraphLast7" runat="server" AutoPostBack="True" GroupName="GraphType"
                            SkinID="RadioButton" Text="Last 7 days" />
                        <asp:RadioButton ID="RadioButtonGraphLast30" runat="server" AutoPostBack="True" GroupName="GraphType"
                            SkinID="RadioButton" Text="Last 30 days" />
                        <asp:RadioButton ID="RadioButtonGraphCustomDates" runat="server" AutoPostBack="true"
                            GroupName="GraphType" SkinID="RadioButton" Text="Custom" />
                    </td>
                </tr>
                <tr id="TRDateRange" runat="server" visible="False">
                    <td class="FieldName"><asp:Label ID="LabelGraphFrom" runat="server" EnableViewState="false" SkinID="Label" Text="From:"></asp:Label></td>
                    <td class="FieldValue"><TCAdmin:DateTimePicker ID="DateTimeGraphStart" runat="server" AllowOldDates="True" /></td>
                    <td class="FieldName"><asp:Label ID="LabelGraphTo" runat="server" EnableViewState="false" SkinID="Label" Text="To: "></asp:Label></td>
                    <td class="FieldValue">
                        <TCAdmin:DateTimePicker ID="DateTimeGraphEnd" runat="server" AllowOldDates="True" /></td>
                    <td class="FieldValue"><TCAdmin:LinkButton ID="LinkButtonViewGraphs" runat="server" SkinID="LinkButton">[ View ]</TCAdmin:LinkButton></td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="4">
                    </td>
                </tr>
                </table>
                <asp:PlaceHolder ID="PlaceHolderGraphs" runat="server"></asp:PlaceHolder>
            </asp:Panel>        
        </telerik:RadPageView>
    </telerik:RadMultiPage>
    </div>
</asp:Panel>
<telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
<script type="text/javascript">
    function GridCreated(sender, args) {
        TCAdmin.LayoutManager.addHeaderResizeScript("resizeGridToMaxHeight('" + sender.get_id() + "')");
    }

function ScrollPageViews(){
    var multipage = $get("<%= RadMultiPageQueryStatus.ClientID %>");
    //var pageview1 = $get("<%= PageViewPlayers.ClientID %>");
    var pageview2 = $get("<%= PageViewVariables.ClientID %>");
    /*
    if (!_iPhoneCurrentlyInstalled()) {
        if (multipage != null) {
            multipage.innerHTML = '<div style="width:100%;overflow-x:auto;overflow-y:hidden;">' + multipage.innerHTML + '</div>';    
        }
    }
    else {
        //Adjust the offset due to chrome address bar on the iPhone
        setTimeout(function () { window.scrollTo(0, 1); }, 0);
        $telerik.$(".ToolBarPopupPanel").css("top", "46px");
    }
    */
}

function ShowRConDialog() {
    var rconPanel = $get('<%= PanelRCon.ClientID %>');
    $get("<%= TextBoxRConCommand.ClientID %>").focus();
}

function RConCommandEnter() {
    window.location.href = $get("<%= LinkButtonExecuteCommand.ClientID %>").href;
}
</script>
</telerik:RadScriptBlock>
