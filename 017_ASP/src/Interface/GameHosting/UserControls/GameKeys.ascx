<%@ Control Language="vb" AutoEventWireup="false" CodeBehind="GameKeys.ascx.vb" Inherits="Web.GameHosting.GameKeys1" %>
<%@ Register TagPrefix="tca" TagName="Grid" Src="~/Interface/Base/UserControls/Grid/Grid.ascx" %>
<%@ Register TagPrefix="tca" TagName="Servers" Src="~/Interface/Base/UserControls/ObjectSelection/Servers.ascx" %>
<div style="width:100%;height:100%;position:relative;">
    <tca:Grid runat="server" ID="GridGameKeys" CanAddNew="true" DataSourceAssembly="TCAdmin.GameHosting.SDK" DataSourceClass="TCAdmin.GameHosting.SDK.Objects.GameKey" OnRowClickUrl="~/Interface/GameHosting/EditGameKey.aspx?gameid={0}&gamekey={1}" AddNewUrl="~/Interface/GameHosting/CreateGameKey.aspx?gameid=$[gameid]" />
    <tca:Panel runat="server" ID="PanelImport" CssClass="HiddenToolBarPopupPanel ToolBarPopupPanel">
            <table cellpadding="1" cellspacing="0" width="100%">
                <tr>
                    <td class="PanelTitle" colspan="2">
                        Import Game Keys
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tca:Label runat="server" ID="LabelKeys" Text="Keys:" />
                    </td>
                    <td class="FieldValue">
                        <tca:TextBox runat="server" ID="TextBoxKeys" TextMode="MultiLine" ToolTip="Enter the keys to import. One per line." />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <tca:Label runat="server" ID="LabelServer" Text="Server:" />
                    </td>
                    <td class="FieldValue">
                    <tca:Servers ID="Servers1" runat="server" AutoDataBind="True" AutoPostBack="False" ToolTip="Select the server where the keys will be used. Leave blank to use the keys on any server. If the specified server is deleted, the keys are also deleted." AddEmptyItem="true" UseDefaultDataSource="true" BlankText="All servers" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <tca:CheckBox runat="server" ID="CheckBoxHide" Text="Hide" Checked="True" ToolTip="Specify if the keys are hidden when used in the command line." />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <tca:CheckBox runat="server" ID="CheckBoxReusable" Text="Reusable" Checked="True" ToolTip="Specify if the keys can be reused. If unchecked, the key will be deleted when the game service is deleted." />
                    </td>
                </tr>
                <tr>
                    <td class="HTML_ButtonGroup Centered" colspan="2">
                        <tca:LinkButton runat="server" DisableOnSubmit="False" ID="LinkButtonImport" Text="[ Import ]" />
                        <tca:HyperLink runat="server" ID="HyperLinkCancel" Text="[ Cancel ]" NavigateUrl="javascript: void ShowImportDialog();" />
                    </td>
                </tr>
                <tr>
                    <td class="Centered TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
    </tca:Panel>
</div>
<script type="text/javascript">
    function ShowImportDialog() {
        TCAdmin.LayoutManager.fade('<% = PanelImport.ClientID %>');
    }
</script>
