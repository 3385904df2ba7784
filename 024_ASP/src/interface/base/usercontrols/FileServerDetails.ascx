<%@ Control Language="vb" AutoEventWireup="false" CodeBehind="FileServerDetails.ascx.vb" Inherits="Web.Base.FileServerDetails" %>
<%@ Import Namespace="Web.Base" %>
<%@ Import Namespace="Telerik.Web.UI" %>
<TCAdmin:Panel SkinId="Panel" runat="server" ID="PanelContainer" IsHeaderContainer="true">
<div>
    <telerik:RadTabStrip SkinID="RadTabStrip" runat="server" ID="RadTabStripFileServerDetails" MultiPageId="RadMultiPageFileServerDetails" SelectedIndex="0" Visible="true">
        <Tabs>
            <telerik:RadTab ID="TabFileServerInfo" runat="server" PageViewId="PageViewFileServerInformation" Text="File Server Settings"></telerik:RadTab>
        </Tabs>
    </telerik:RadTabStrip>
    <Base:TabToolBar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
<Telerik:RadMultiPage SkinId="RadMultiPage" runat="server" ID="RadMultiPageFileServerDetails" SelectedIndex="0" >
    <Telerik:RadPageView SkinID="RadPageView"  runat="server" ID="PageViewFileServerInformation" Selected="true">
        <table class="FormTable" cellpadding="0" cellspacing="0">
            <tr>
                <td class="FieldName">
                    <TCAdmin:Label SkinID="Label" runat="server" ID="LabelName" Text="Name:" EnableViewState="false" /> 
                </td>
                <td class="FieldValue">
                    <TCAdmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxName" ToolTip="The file server's name." />
                    <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorName" Display="Dynamic" ControlToValidate="TextBoxName" ValidationGroup="FileServer" ErrorMessage="The file server's name is required." SetFocusOnError="true"></TCAdmin:RequiredFieldValidator></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <TCAdmin:Label SkinID="Label" runat="server" ID="LabelFtpIp" Text="FTP IP:" EnableViewState="false" /> 
                </td>
                <td class="FieldValue">
                    <TCAdmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxFtpIp" ToolTip="The file server's IP or hostname." />
                    <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorFtpIp" Display="Dynamic" ControlToValidate="TextBoxFtpIp" ValidationGroup="FileServer" ErrorMessage="The file server's IP is required." SetFocusOnError="true"></TCAdmin:RequiredFieldValidator></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <TCAdmin:Label SkinID="Label" runat="server" ID="LabelFtpPort" EnableViewState="false" Text="FTP Port:" /> 
                </td>
                <td class="FieldValue">
                    <TCAdmin:NumericTextBox SkinID="NumericTextBoxUInt" runat="server" ID="NumericTextBoxFtpPort" value="21"></TCAdmin:NumericTextBox>
                </td>
            </tr>
            <tr>
                <td class="FieldName"><TCAdmin:Label SkinID="Label" runat="server" ID="LabelFtpUser" EnableViewState="false" Text="FTP User:" /></td>
                <td class="FieldValue">
                    <TCAdmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxFtpUser" ToolTip="Specify the ftp login." />
                </td>
            </tr>
            <tr>
                <td class="FieldName"><TCAdmin:Label SkinID="Label" runat="server" ID="LabelFtpPassword" EnableViewState="false" Text="FTP Password:" /></td>
                <td class="FieldValue">
                    <TCAdmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxFtpPassword" TextMode="Password" ToolTip="Specify the ftp password." />
                </td>
            </tr>
            <tr>
                <td class="FieldName"></td>
                <td class="FieldValue"><TCAdmin:CheckBox SkinID="CheckBox" runat="server" ID="CheckBoxCaseSensitive" Checked="true" Text="File system is case sensitive" ToolTip="Specifies if the FTP server's file system is case sensitive." /></td>
            </tr>
            <TCAdmin:PlaceHolder runat="server" ID="PlaceHolderUserControls" />
            <Base:RecordInformation runat="server" ID="RecordInformation1" />
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
        </Telerik:RadPageView>
      </Telerik:RadMultiPage>
</div>
</TCAdmin:Panel>
