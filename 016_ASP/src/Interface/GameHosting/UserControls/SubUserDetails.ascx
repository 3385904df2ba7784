<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GameHosting.SubUserDetails"
%><%@ Register Assembly="TCAdmin.SDK.Web" Namespace="TCAdmin.SDK.Web.UI" TagPrefix="TCA"
%><%@ Register Src="~/Interface/GameHosting/UserControls/GamePermissions.ascx" TagName="GamePermissions" TagPrefix="GH"
%><TCA:Panel ID="PanelContainer" runat="server">
<table cellspacing="0" cellpadding="0" border="0" class="Table">
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
    <tr>
        <td class="FieldName">
            <TCA:Label ID="LabelService" runat="server"  Text="Service:" SkinID="Label" EnableViewState="False" />
        </td>
        <td class="FieldValue">
            <TCA:DropDownList ID="DropDownListService" runat="server" AutoPostBack="True" />
        </td>
    </tr>
    <tr id="TRGamePermissions" runat="server" visible="True">
        <td class="FieldName">
        </td>
        <td class="FieldValue">
            <GH:GamePermissions ID="GamePermissions1" runat="server" SubUserMode="True" />
        </td>
    </tr>
    <tr id="TRTeamSpeakPermissions" runat="server" visible="False">
        <td class="FieldName">
        </td>
        <td class="FieldValue">
            <table class="Table TableBorder" cellspacing="1" cellpadding="0" border="0" id="PermissionsTable" runat="server">
                <tr>
                    <td class="Centered">
                        <TCA:Label ID="LabelPermission" runat="server" SkinID="Label" ToolTip="Allow/deny access to the feature shown below.">Feature</TCA:Label>
                    </td>
                    <td class="Centered"><TCA:Label ID="LabelUserAccess" runat="server" SkinID="Label" ToolTip="Allow/deny access to users.">User Access</TCA:Label>
                    </td>
                </tr>
                <tr PermissionKey="GeneralAccess">
                    <td class="FieldValue">
                        <TCA:Label ID="LabelGeneralAccess" runat="server" SkinID="Label" Font-Bold="True">Access to this service</TCA:Label></td>
                    <td class="Centered" style="text-align:center">
                        <TCA:CheckBox ID="CheckBoxGeneralAccessUserAccess" runat="server" SkinID="CheckBox" />
                    </td>
                </tr>
                <tr PermissionKey="StartStop">
                    <td class="FieldValue">
                        <TCA:Label ID="LabelStartStop" runat="server" SkinID="Label">Start/Stop</TCA:Label></td>
                    <td class="Centered" style="text-align:center">
                        <TCA:CheckBox ID="CheckBoxStartStopUserAccess" runat="server" SkinID="CheckBox" Checked="True" />
                    </td>
                </tr>
                <tr PermissionKey="ServiceBrowser">
                    <td class="FieldValue">
                        <TCA:Label ID="LabelTeamSpeakBrowser" runat="server" SkinID="Label">Teamspeak Browser</TCA:Label></td>
                    <td class="Centered" style="text-align:center">
                        <TCA:CheckBox ID="CheckBoxTeamSpeakBrowserUserAccess" runat="server" SkinID="CheckBox" Checked="True" />
                    </td>
                </tr>
            </table>
        </td>
    </tr>
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
</table>
</TCA:Panel>
