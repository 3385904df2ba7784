<%@ Page language="vb" AutoEventWireup="false" Inherits="Web.Base.PermissionsBuilder" Title="" ViewStateEncryptionMode="Always" EnableEventValidation="false" EnableViewStateMac="true"  ValidateRequest="false" EnableViewState="true" MaintainScrollPositionOnPostback="true" MasterPageFile="~/App_Themes_Code/Default/Main.master"%>
<%@ Import Namespace="TCAdmin.Interface.Common.Enums" %>

<asp:Content ID="Content10" runat="server" ContentPlaceHolderID="ContentPlaceHolderMain">
    <sdk:Panel runat="server" ID="PanelContainer" SkinID="Panel" IsHeaderContainer="true">
        <div>
            <table>
                <tr>
                    <td>
                        Source:<br />
                        <sdk:TextBox runat="server" ID="TextBoxSource" TextMode="MultiLine" Columns="100" Height="100"></sdk:TextBox>
                    </td>
                    <td>
                        <sdk:TextBox runat="server" ID="TextBoxUpdatedSource" TextMode="MultiLine" Columns="100" Height="100"></sdk:TextBox>
                    </td>
                </tr>
                <tr>
                    <td colspan="3" align="center">
                        <sdk:Button runat="server" ID="ButtonParse" Text="Parse" />
                        <sdk:Button runat="server" ID="ButtonGetSource" Text="Get Source" />
                    </td>
                </tr>
                <tr>
                    <td colspan="3" align="center">
                        <asp:Repeater runat="server" ID="RepeaterGroups">
                            <HeaderTemplate>
                                <table border="0">
                                    <tr>
                                        <td colspan="2"><sdk:Button ID="ButtonAddGroup" runat="server" Text="Add Group" OnClick="ButtonAddGroup_Click" /></td>
                                    </tr>
                            </HeaderTemplate>
                            <ItemTemplate>
                                <tr>
                                    <td>
                                        <asp:Repeater ID="RepeaterPermissions" runat="server">
                                            <ItemTemplate>
                                                <tc:PermissionInfo ID="PermissionInfo1" runat="server" />
                                            </ItemTemplate>
                                        </asp:Repeater>
                                    </td>
                                    <td>
                                        <sdk:Button ID="ButtonAddPermission" runat="server" CommandName="AddPermission" Text="Add Permission" />
                                        <sdk:Button ID="ButtonDeleteGroup" runat="server" CommandName="DeleteGroup" Text="Delete Group" />
                                    </td>
                                </tr>
                            </ItemTemplate>
                            <AlternatingItemTemplate>
                                <tr>
                                    <td style="background-color:Yellow">
                                        <asp:Repeater ID="RepeaterPermissions" runat="server">
                                            <ItemTemplate>
                                                <tc:PermissionInfo ID="PermissionInfo1" runat="server" />
                                            </ItemTemplate>
                                        </asp:Repeater>
                                    </td>
                                    <td>
                                        <sdk:Button ID="ButtonAddPermission" runat="server" CommandName="AddPermission" Text="Add Permission" />
                                        <sdk:Button ID="ButtonDeleteGroup" runat="server" CommandName="DeleteGroup" Text="Delete Group" />
                                    </td>
                                </tr>
                            </AlternatingItemTemplate>
                            <FooterTemplate>
                                </table>
                            </FooterTemplate>
                        </asp:Repeater>
                    </td>
                </tr>
            </table>
        </div>
    </sdk:Panel>
</asp:Content>
