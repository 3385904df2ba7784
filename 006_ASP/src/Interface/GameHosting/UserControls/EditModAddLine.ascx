<%@ Control Language="VB" Inherits="Web.GameHosting.EditModAddLine" %>
<table class="Table GridEditItem" cellpadding="0" cellspacing="0" border="0">
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
    <tr>
        <td class="FieldName">
            <tcadmin:Label ID="LabelOperatingSystem" SkinID="Label" runat="server" EnableViewState="false" Text="Operating System:" />
        </td>
        <td class="FieldValue">
            <tcadmin:DropDownList ID="DropDownOperatingSystem" SkinID="DropDownList" runat="server" EnumAssembly="TCAdmin.SDK" EnumType="TCAdmin.SDK.Resources.Objects.OperatingSystem" ToolTip="The operating system where this line can be added/replaced." />
        </td>
    </tr>
    <tr>
        <td class="FieldName">
            <tcadmin:Label ID="LabelEvent" SkinID="Label" runat="server" EnableViewState="false" Text="Event:" />
        </td>
        <td class="FieldValue">
            <tcadmin:DropDownList ID="DropDownListEvent" SkinID="DropDownList" runat="server" EnumAssembly="TCAdmin.GameHosting.SDK" EnumType="TCAdmin.GameHosting.SDK.Resources.Objects.AddLineEvent" ToolTip="The event when this line can be added/replaced." />
        </td>
    </tr>
    <tr>
        <td class="FieldName"><tcadmin:Label ID="LabelFile" SkinID="Label" runat="server" EnableViewState="false" Text="File:" /></td>
        <td class="FieldValue"><tcadmin:TextBox ID="TextBoxFile" SkinID="TextBox" runat="server" /></td>
    </tr>
    <tr>
        <td class="FieldName"><tcadmin:Label ID="LabelPosition" SkinID="Label" runat="server" EnableViewState="false" Text="Position:" /></td>
        <td class="FieldValue"><tcadmin:DropDownList ID="DropDownListPosition" SkinID="DropDownList" runat="server" EnumAssembly="TCAdmin.GameHosting.SDK" EnumType="TCAdmin.GameHosting.SDK.Resources.Objects.AddLineType" /></td>
    </tr>
    <tr>
        <td class="FieldName"><tcadmin:Label ID="LabelFindLine" SkinID="Label" runat="server" EnableViewState="false" Text="Find:" /></td>
        <td class="FieldValue"><tcadmin:TextBox ID="TextBoxFindLine" SkinID="TextBox" runat="server" onfocus="window.SelectedCommandLineField=this.id;" ToolTip="Enter the line to search for. Does not apply to 'Start of file', 'End of file' positions." />
        <tcadmin:CheckBox ID="CheckBoxRegEx" SkinID="CheckBox" runat="server" Text="Regular expression" ToolTip="Check if the line to find is a regular expression." />
        </td>
    </tr>
    <tr>
        <td class="FieldName"><tcadmin:Label ID="LabelAddLine" SkinID="Label" runat="server" EnableViewState="false" Text="New Line:" /></td>
        <td class="FieldValue"><tcadmin:TextBox ID="TextBoxAddLine" SkinID="TextBox" runat="server" onfocus="window.SelectedCommandLineField=this.id;" ToolTip="Enter the line to add." />
        </td>
    </tr>
    <tr>
        <td class="FieldName"></td>
        <td class="FieldValue"><tcadmin:CheckBox ID="CheckBoxSkipIfExists" SkinID="CheckBox" runat="server" Text="Skip if line exists"  /></td>
    </tr>
    <tr>
        <td class="FieldName"></td>
        <td class="FieldValue"><tcadmin:CheckBox ID="CheckBoxError" SkinID="CheckBox" runat="server" Text="Error if line can't be added/replaced"  /></td>
    </tr>
    <tr>
        <td colspan="2" class="Centered">
            <tcadmin:Button ID="ButtonApply" runat="server" SkinID="OKButton" 
                Text="Apply" CommandName="Update" AvailableInDemoMode="true" />
            <tcadmin:Button ID="ButtonDelete" runat="server" SkinID="DeleteButton" 
                Text="Delete" CommandName="Delete" AvailableInDemoMode="true" />
            <tcadmin:Button ID="ButtonCancel" runat="server" SkinID="CancelButton" 
                Text="Cancel" CommandName="Cancel" AvailableInDemoMode="true" />
         </td>
    </tr>
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
</table>
