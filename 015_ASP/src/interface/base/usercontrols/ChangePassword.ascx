<%@ Control Language="VB" Inherits="Web.Base.ChangePassword1" %>
<%@ Register TagPrefix="Base" TagName="TabToolBar" Src="~/Interface/Base/UserControls/TabToolBar.ascx" %>
<SolneZa:Panel ID="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer="True">
<div>
    <telerik:RadTabStrip ID="RadTabStripChangePasswordDetails" SkinID="RadTabStrip" runat="server" MultiPageID="RadMultiPageChangePasswordDetails" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab ID="TabChangePasswordInfo" runat="server" Text="Change Password" PageViewID="PageViewChangePasswordInformation" />
            <telerik:RadTab ID="TabTwoStep" runat="server" Text="Two-Step Verification" PageViewID="PageViewChangeTwoStepVerification" />
        </Tabs>
    </telerik:RadTabStrip>
</div>
<div style="display:block;">
<telerik:RadMultiPage ID="RadMultiPageChangePasswordDetails" runat="server" SkinID="RadMultiPage" 
        SelectedIndex="0">
        <telerik:RadPageView ID="PageViewChangePasswordInformation" runat="server" SkinID="RadPageView" Selected="True">
            <Base:TabToolBar ID="TabToolBar1" runat="server" />
            <SolneZa:Panel ID="PanelChangePassword" runat="server">
                <tr>
                    <td class="FieldName">
                        <SolneZa:Label ID="LabelCurrentPassword" SkinID="Label" runat="server" Text="Current Password:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <SolneZa:TextBox ID="TextBoxCurrentPassword" SkinID="TextBox" runat="server" ToolTip="Enter your current password." TextMode="Password" />
                        <div class="Validator"><SolneZa:RequiredFieldValidator ID="RequiredFieldValidatorCurrentPassword" runat="server" Display="Dynamic" ControlToValidate="TextBoxCurrentPassword" ValidationGroup="ChangePassword" ErrorMessage="Your current password is required." SetFocusOnError="True" /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <SolneZa:Label ID="LabelNewPassword" SkinID="Label" runat="server" Text="New Password:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <SolneZa:TextBox ID="TextBoxNewPassword" SkinID="TextBox" runat="server" ToolTip="Enter your new password." TextMode="Password" />
                        <div class="Validator"><SolneZa:RequiredFieldValidator ID="RequiredFieldValidatorNewPassword" runat="server" Display="Dynamic" ControlToValidate="TextBoxNewPassword" ValidationGroup="ChangePassword" ErrorMessage="Your new password is required." SetFocusOnError="True" /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <SolneZa:Label ID="LabelVerifyPassword" SkinID="Label" runat="server" Text="Verify Password:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <SolneZa:TextBox ID="TextBoxVerifyPassword" SkinID="TextBox" runat="server" ToolTip="Verify your new password." TextMode="Password" />
                        <div class="Validator">
                            <SolneZa:RequiredFieldValidator ID="RequiredFieldValidatorVerifyPassword" runat="server" Display="Dynamic" ControlToValidate="TextBoxVerifyPassword" ValidationGroup="ChangePassword" ErrorMessage="Verify your new password." SetFocusOnError="True" />
                            <SolneZa:CompareValidator ID="CompareValidatorVerifyPassword" runat="server" Display="Dynamic" ControlToValidate="TextBoxVerifyPassword" ControlToCompare="TextBoxNewPassword" ValidationGroup="ChangePassword" ErrorMessage="Both passwords should be identical." Operator="Equal" SetFocusOnError="True" />
                        </div>
                    </td>
                </tr>
            </SolneZa:Panel>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewChangeTwoStepVerification" runat="server" SkinID="RadPageView">
            <Base:TabToolBar ID="TabToolBar2" runat="server" />
            <SolneZa:Panel ID="PanelTwoStep" runat="server">
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <SolneZa:CheckBox ID="CheckBoxEnableTwoStep" SkinID="CheckBox" runat="server" Text="Enable two-step verification" AutoPostBack="True" />
                    </td>
                </tr>
<SolneZa:PlaceHolder ID="PlaceHolderAuthenticationKey" runat="server">
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <SolneZa:CheckBox ID="CheckBoxEnableTwoStepFtp" SkinID="CheckBox" runat="server" Text="Enable two-step verification for FTP connections" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <SolneZa:CheckBox ID="CheckBoxTwoStepFtpSkipIfKnown" SkinID="CheckBox" runat="server" Text="Disable two-step for FTP if IP was used to log in to the control panel" ToolTip="Disables two-step verification for FTP if the IP matches the one used to log in to the control panel." />
                        <div class="StaticValidator"><SolneZa:label ID="LabelTwoStepFtpHelp" runat="server" EnableViewState="False" Text="To log in to the FTP server set the password in your FTP client to: <b>YourPassword#GeneratedToken</b>" HtmlEncode="False" /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <SolneZa:Label ID="LabelKey" SkinID="Label" runat="server" Text="Verification Key:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <SolneZa:Label ID="LabelKeyDisplay" SkinID="Label" runat="server" Text=" " />
                        <SolneZa:Image ID="ImageBarcode" runat="server" /></p>
                        <div class="StaticValidator"><SolneZa:label ID="LabelVerificationKeyHelp" runat="server" EnableViewState="False" Text="Use the verification key or scan the QR-Code with <b>Google Authenticator</b> or other OTP software/hardware." HtmlEncode="False" /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <SolneZa:Label ID="LabelVerifyToken" SkinID="Label" runat="server" Text="Generated Token:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <SolneZa:TextBox ID="TextBoxVerifyToken" SkinID="TextBox" runat="server" ToolTip="Enter the generated token to confirm that your authentication software is configured correctly." />
                    </td>
                </tr>
</SolneZa:PlaceHolder>
            </table>
            </SolneZa:Panel>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</SolneZa:Panel>
