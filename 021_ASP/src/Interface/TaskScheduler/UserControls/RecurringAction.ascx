<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.TaskScheduler.RecurringAction" %>
<asp:Panel ID="PanelContainer" runat="server">
<table class="Table GridEditItem" cellpadding="0" cellspacing="0" border="0">
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
    <tr>
        <td class="FieldName"><asp:Label ID="LabelUserControls" runat="server" SkinID="Label" EnableViewState="false" Text="Action:"></asp:Label></td>
        <td class="FieldValue"><asp:DropDownList ID="DropDownListUserControls"  DataValueField="UniqueKeyValue" DataTextField="TabHeader" SkinID="DropDownList" AutoPostBack="true" runat="server"></asp:DropDownList></td>
    </tr>
    <tr id="TRServer" runat="server" visible="false">
        <td class="FieldName"><asp:Label ID="LabelServers" runat="server" SkinID="Label" EnableViewState="false" Text="Server:"></asp:Label></td>
        <td class="FieldValue"><ui:ServerSelection ID="Servers" runat="server" ToolTip="Select the server where the action will be executed."></ui:ServerSelection></td>
    </tr>
    <asp:PlaceHolder ID="PlaceHolderUserControl" runat="server"></asp:PlaceHolder>
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
    <tr>
        <td colspan="2" class="Centered">
            <ui:Button ID="ButtonApply" SkinID="OKButton" runat="server" Text="Apply" CommandName="Update" AvailableInDemoMode="true"></ui:Button>
            <ui:Button ID="ButtonDelete" SkinID="DeleteButton" runat="server" Text="Delete" CommandName="Delete" AvailableInDemoMode="true"></ui:Button>
            <ui:Button ID="ButtonCancel" SkinID="CancelButton" runat="server" Text="Cancel" CommandName="Cancel" AvailableInDemoMode="true"></ui:Button>
         </td>
    </tr>
        <tr>
            <td colspan="2" class="Centered">
                <ui:Message ID="Message1" runat="server" UseToolTip="true"></ui:Message>
            </td>
        </tr>
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
</table>
</asp:Panel>
