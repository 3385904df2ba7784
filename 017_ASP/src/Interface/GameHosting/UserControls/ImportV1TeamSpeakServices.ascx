<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GameHosting.ImportV1TeamSpeakServices1" %><tcadmin:Panel ID="PanelConfiguration" runat="server">
    <table class="TCAdmin_tablelayout">
        <tr>
            <td class="FieldName">
                <tcadmin:Label ID="LabelStepInfo" runat="server" HtmlEncode="false" />
            </td>
        </tr>
        <tcadmin:PlaceHolder ID="PlaceHolder1" runat="server">
            <tr>
                <td class="FieldName"><tcadmin:Label ID="LabelV1DBMS" SkinID="Label" runat="server" Text="v1 DBMS:" EnableViewState="false"></tcadmin:Label></td>
                <td class="FieldValue"><tcadmin:DropDownList ID="DropDownListV1DBMS" SkinID="DropDownList" runat="server" AutoPostBack="true">
                    <asp:ListItem Text="Microsoft Access" Value="MSACCESS"></asp:ListItem>
                    <asp:ListItem Text="MySQL" Value="MYSQL"></asp:ListItem>
                </tcadmin:DropDownList></td>
            </tr>
            <tr id="TRMicrosoftAccessInfo" runat="server">
                <td class="FieldName"><tcadmin:Label ID="LabelV1DatabaseFile" SkinID="Label" runat="server" Text="Database File:" EnableViewState="false"></tcadmin:Label></td>
                <td class="FieldValue"><tcadmin:TextBox ID="TextBoxV1DatabaseFile" SkinID="TextBox" runat="server"></tcadmin:TextBox></td>
            </tr>
            <tr id="TRAccess64bit" runat="server">
                <td class="FieldName"></td>
                <td class="FieldValue"><tcadmin:Label ID="Label64bit" runat="server" HtmlEncode="false" 
                        CssClass="LabelOff" EnableViewState="false">There are no Microsoft Access ODBC drivers for Windows 64bit.<br/>Convert your database to MySQL using <a class='HyperLink' href='http://dev.mysql.com/downloads/gui-tools/5.0.html' target='_blank'>MySQL Migration Tool</a> or <a href='http://help.tcadmin.com/Disable_64bit_.NET' target='_blank' class='HyperLink'>disable .NET 64bit</a> temporarily.</tcadmin:Label></td>
            </tr>
            <tcadmin:PlaceHolder ID="PlaceHolderMySqlInfo" runat="server" Visible="false">
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelMySqlServer" runat="server" SkinID="Label" Text="MySQL Server:"
                        EnableViewState="false" />
                </td>
                <td class="FieldValue">
                    <tcadmin:TextBox ID="TextBoxMySqlServer" runat="server" SkinID="TextBox" Text="" />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelMySqlUser" runat="server" SkinID="Label" Text="Database User:"
                        EnableViewState="false" />
                </td>
                <td class="FieldValue">
                    <tcadmin:TextBox ID="TextBoxMySqlUser" runat="server" SkinID="TextBox" Text="" />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelMySqlPassword" runat="server" SkinID="Label" Text="Database Password:"
                        EnableViewState="false" />
                </td>
                <td class="FieldValue">
                    <tcadmin:TextBox ID="TextBoxMySqlPassword" runat="server" SkinID="TextBox" TextMode="Password"
                        Text="" />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelMySqlDatabase" runat="server" SkinID="Label" Text="Database Name:"
                        EnableViewState="false" />
                </td>
                <td class="FieldValue">
                    <tcadmin:TextBox ID="TextBoxMySqlDatabase" runat="server" SkinID="TextBox" Text="" />
                </td>
            </tr>
        </tcadmin:PlaceHolder>
        </tcadmin:PlaceHolder>
        <tcadmin:PlaceHolder ID="PlaceHolder2" runat="server" Visible="false">
            <tr>
                <td class="FieldName"><tcadmin:Label ID="LabelV2Server" SkinID="Label" runat="server" Text="v2 Teamspeak Server:" EnableViewState="false"></tcadmin:Label></td>
                <td class="FieldValue"><tcadmin:DropDownList ID="DropDownListV2Server" SkinID="DropDownList" runat="server" DataValueField="TeamSpeakId" DataTextField="Name"></tcadmin:DropDownList></td>
            </tr>
            <tr>
                <td class="FieldName"><tcadmin:Label ID="LabelV1Server" SkinID="Label" runat="server" Text="v1 Teamspeak Server:" EnableViewState="false"></tcadmin:Label></td>
                <td class="FieldValue"><tcadmin:DropDownList ID="DropDownListV1Server" SkinID="DropDownList" runat="server" DataValueField="VOICE_SERVER_ID" DataTextField="DISPLAY_NAME"></tcadmin:DropDownList></td>
            </tr>
        </tcadmin:PlaceHolder>
        <tcadmin:PlaceHolder ID="PlaceHolder3" runat="server" Visible="false">
            <tr>
                <td colspan="2">
                    <table>
                    <tr>
                        <td class="FieldName"></td>
                        <td class="FieldValue"><tcadmin:CheckBox ID="CheckBoxDeleteFromV1" SkinID="CheckBox" runat="server" Text="Delete from v1 database" Checked="true" ToolTip="Delete the Teamspeak service from the v1 database after sucessfully importing to v2."></tcadmin:CheckBox></td>    
                    </tr>
                    
                        <tr>
                        <td colspan="2">
                           
                                <tcadmin:RadGrid ID="GridV1Services" SkinID="SimpleGrid" runat="server" AutoGenerateColumns="false"
																	GridLines="None" EnableLinqExpressions="false" AllowMultiRowSelection="true">
																	<MasterTableView DataKeyNames="SERVER_PORT" AllowPaging="false" AllowSorting="true" CommandItemDisplay="None" CurrentResetPageIndexAction="SetPageIndexToFirst">
																		<Columns>
																			<telerik:GridClientSelectColumn></telerik:GridClientSelectColumn>
																			<telerik:GridBoundColumn DataField="SERVER_PORT" HeaderText="Server Port" UniqueName="SERVER_PORT"
																				SortExpression="SERVER_PORT"></telerik:GridBoundColumn>
                                            <telerik:GridBoundColumn DataField="USER_ID" HeaderText="User Id" UniqueName="USER_ID"
                                                SortExpression="USER_ID"></telerik:GridBoundColumn>
                                            <telerik:GridBoundColumn DataField="BILLING_ID" HeaderText="Billing Id" UniqueName="BILLING_ID"
                                                SortExpression="BILLING_ID"></telerik:GridBoundColumn>
																			<telerik:GridBoundColumn DataField="IMPORT_WARNING" HeaderText="Import Warning" UniqueName="IMPORT_WARNING"
																			SortExpression="IMPORT_WARNING"></telerik:GridBoundColumn>
																		</Columns>
																	</MasterTableView>
																	<ClientSettings>
																		<Selecting AllowRowSelect="true" />
																		<Scrolling AllowScroll="true" UseStaticHeaders="true" SaveScrollPosition="true" />
																		<ClientEvents OnGridCreated="" OnRowMouseOver="onRowMouseOverNoPointer" OnRowMouseOut="onRowMouseOut"
																			OnRowSelecting="OnRowSelecting" />
																	</ClientSettings>
																</tcadmin:RadGrid>
                            <tcadmin:HiddenField runat="server" ID="HiddenFieldUnselectable" />
                </td>
            </tr>
        </tcadmin:PlaceHolder>

        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
        <tr>
            <td colspan="2">
                <tcadmin:Panel ID="PanelButtons" runat="server" HorizontalAlign="Center">
                    <p><tcadmin:Message ID="Message1" runat="server" UseToolTip="false" /></p>
                    <tcadmin:Button ID="ButtonBack" SkinID="NormalButton" runat="server" Text="Back" Visible="false" />
                    <tcadmin:Button ID="ButtonNext" SkinID="NormalButton" runat="server" Text="Next" DefaultButton="true" />
                    <tcadmin:Button ID="ButtonImport" SkinID="SaveButton" runat="server" Text="Import" Visible="false" />
                </tcadmin:Panel>
            </td>
        </tr>
    </table>
</div>
</tcadmin:Panel>
<telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
    <script type="text/javascript">
        function OnRowSelecting(sender, eventArgs)
        {
            var data = document.getElementById("<%= HiddenFieldUnselectable.ClientID %>").value.split(":");
            eventArgs.set_cancel(Array.indexOf(data, eventArgs.get_itemIndexHierarchical()) >= 0 && eventArgs.get_tableView().get_currentPageIndex() == 0);
        }
    </script>
</telerik:RadScriptBlock>
