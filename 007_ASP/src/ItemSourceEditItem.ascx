<%@ Control language="VB" AutoEventWireup="false" Inherits="Web.Base.ItemSourceEditItem" %>
<%@ Import Namespace="TCAdmin.SDK.Web" %>
<%@ Import Namespace="Telerik.Web.UI" %>
<%@ Import Namespace="Web.Base" %>

<table class="Table GridEditItem" cellpadding="0" cellspacing="0" border="0">
    <tr>
        <td class="FieldName Top"><tcwc:Label ID="LabelValue" runat="server" SkinID="Label" Text="Value:" EnableViewState="false" /></td>
        <td class="FieldName Top"><tcwc:TextBox ID="TextBoxValue" runat="server" SkinID="TextBox" TextMode="MultiLine" /></td>
    </tr>
    <tr>
        <td class="FieldName"><tcwc:Label id="LabelDisplayText" runat="server" SkinID="Label" Text="Display Text:" EnableViewState="false" /></td>
        <td class="FieldValue"><tcwc:TextBox id="TextBoxDisplayText" runat="server" SkinID="TextBox" /></td>
    </tr>
    <tr>
        <td class="FieldName"></td>
        <td class="FieldValue"><tcwc:CheckBox ID="CheckBoxExclusive" runat="server" SkinID="CheckBox" Text="Exclusive" ToolTip="Only applies to multiple selection type. If an exclusive item is selected all other items are deselected." /></td>
    </tr>
    <tr>
        <td class="FieldName">
        </td>
        <td class="FieldValue">
            <tcwc:CheckBox ID="CheckBoxSelected" runat="server" SkinID="CheckBox" Text="Selected" /></td>
    </tr>
    <tr>
        <td colspan="2" class="Centered">
            <tcwc:Button ID="ButtonApply" runat="server" Text="Apply" CommandName="Update" SkinID="OKButton" AvailableInDemoMode="true" />
            <tcwc:Button ID="ButtonDelete" runat="server" Text="Delete" CommandName="Delete" SkinID="DeleteButton" AvailableInDemoMode="true" />
            <tcwc:Button ID="ButtonCancel" runat="server" Text="Cancel" CommandName="Cancel" SkinID="CancelButton" AvailableInDemoMode="true" />
            </td>
    </tr>
</table>
