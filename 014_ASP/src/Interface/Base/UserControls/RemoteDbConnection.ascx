<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.RemoteDbConnection1" %>
<telerik:RadAjaxManagerProxy runat="server" ID="RadAjaxManager1"></telerik:RadAjaxManagerProxy>
<asp:Panel runat="server" SkinID="Panel" ID="PanelContainer" IsHeaderContainer="True">
<div>
    <telerik:RadTabStrip runat="server" SkinID="RadTabStrip" ID="RadTabStripRemoteDbConnection" MultiPageID="RadMultiPageRemoteDbConnection" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab runat="server" PageViewID="PageViewRemoteDbConnection" Text="General Settings" ID="TabRemoteDbInfo" Visible="false" />
        </Tabs>
    </telerik:RadTabStrip>
    <base:tabToolbar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
<telerik:RadMultiPage runat="server" ID="RadMultiPageRemoteDbConnection" SkinID="RadMultiPage" SelectedIndex="0">
        <telerik:RadPageView runat="server" SkinID="RadPageView" Selected="True" ID="PageViewRemoteDbConnection">
        <table cellpadding="0" cellspacing="0" class="TCAdmin_Form" width="100%">
                <tr>
                    <td class="FieldName">
                        <asp:CheckBox runat="server" SkinID="CheckBox" Checked="True" ID="CheckBoxEnable" Text="Enabled" ToolTip="Enable or disable remote database connections."></asp:CheckBox>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label runat="server" ID="LabelServer" SkinID="Label" Text="Server:" EnableViewState="False"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:TextBox runat="server" SkinID="TextBox" ID="TextBoxServer" />
                        <div class="Validator"><asp:CustomValidator runat="server" ID="CustomValidatorServer" Display="Dynamic" ControlToValidate="TextBoxServer" ValidationGroup="DBConnection" ErrorMessage="The database server is required." SetFocusOnError="True" ClientValidationFunction="ValidateDbConnectionValue" ValidateEmptyText="True"></asp:CustomValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label runat="server" ID="LabelUser" SkinID="Label" Text="User:" EnableViewState="False"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:TextBox runat="server" SkinID="TextBox" ID="TextBoxUser" />
                        <div class="Validator"><asp:CustomValidator runat="server" ID="CustomValidatorUser" Display="Dynamic" ControlToValidate="TextBoxUser" ValidationGroup="DBConnection" ErrorMessage="The database user is required." SetFocusOnError="True" ClientValidationFunction="ValidateDbConnectionValue" ValidateEmptyText="True"></asp:CustomValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label runat="server" ID="LabelPassword" SkinID="Label" Text="Password:" EnableViewState="False"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:TextBox runat="server" SkinID="TextBox" ID="TextBoxPassword" TextMode="Password" />
                        <div class="Validator"><asp:CustomValidator runat="server" ID="CustomValidatorPassword" Display="Dynamic" ControlToValidate="TextBoxPassword" ValidationGroup="DBConnection" ErrorMessage="The database password is required." SetFocusOnError="True" ClientValidationFunction="ValidateDbConnectionValue" ValidateEmptyText="True"></asp:CustomValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label runat="server" ID="LabelDatabase" SkinID="Label" Text="Database:" EnableViewState="False"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:TextBox runat="server" SkinID="TextBox" ID="TextBoxDatabase" />
                        <div class="Validator"><asp:CustomValidator runat="server" ID="CustomValidatorDatabase" Display="Dynamic" ControlToValidate="TextBoxDatabase" ValidationGroup="DBConnection" ErrorMessage="The database is required." SetFocusOnError="True" ClientValidationFunction="ValidateDbConnectionValue" ValidateEmptyText="True"></asp:CustomValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <asp:Label runat="server" ID="LabelAdditionalParamenters" SkinID="Label" Text="Additional Parameters:" EnableViewState="False"></asp:Label>
                    </td>
                    <td class="FieldValue">
                        <asp:TextBox runat="server" SkinID="TextBox" ID="TextBoxAdditionalParameters" />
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
</asp:Panel>
<script type="text/javascript">
    function ValidateDbConnectionValue(sender, args) {
        args.IsValid = false;

        var cbx = $get("<%= CheckBoxEnable.ClientID%>");
        if (!cbx.checked || args.Value != "") {
            args.IsValid = true;
        }
    }
</script>
