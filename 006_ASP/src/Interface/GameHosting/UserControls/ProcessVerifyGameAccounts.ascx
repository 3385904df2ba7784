<%@ Control Language="vb" Inherits="Web.GameHosting.ProcessVerifyGameAccounts" AutoEventWireup="false" %>
<tr>
    <td class="FieldName"><TCWebControls:Label ID="LabelServers" runat="server" SkinId="Label" Text="Server:" EnableViewState="False" /></td>
    <td class="FieldValue">
        <Web:Servers AutoDataBind="false" ID="Servers1" runat="server" />
    </td>
</tr>
<tr>
    <td class="FieldName"></td>
    <td class="FieldValue">
        <TCWebControls:CheckBox ID="CheckBoxUpdateRunAs" SkinID="CheckBox" runat="server" Text="Update Run As user" ToolTip="Update the user that runs the service according to the game's settings." />
    </td>
</tr>
<tr>
    <td class="FieldName"></td>
    <td class="FieldValue">
        <TCWebControls:CheckBox ID="CheckBoxUpdateWindowsFirewall" SkinID="CheckBox" runat="server" Text="Update Windows Firewall rules" ToolTip="Adds the game server's executable to Windows Firewall exceptions." />
    </td>
</tr>
<tr>
    <td colspan="2" align="center">
        <TCWebControls:Label ID="LabelInformation" runat="server" CssClass="LabelOff" Text="Each service will be stopped while the account is verified or repaired" EnableViewState="False" />
    </td>
</tr>
