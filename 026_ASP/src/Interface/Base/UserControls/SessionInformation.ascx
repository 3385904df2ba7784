<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.SessionInformation" %>
<%@ Import Namespace="TCAdmin.GameHosting.SDK.Objects" %>

<telerik:RadAjaxPanel ID="RadAjaxPanelSessionInfo" runat="server" EnableAJAX="true" CssClass="SessionInfo">
    <tc:XmlHttpPanel ID="XmlHttpPanel1" runat="server" EnableClientScriptEvaluation="true" OnClientResponseEnded="TCAdmin.LayoutManager.hidePageLoadingCover">
        <asp:PlaceHolder ID="PlaceHolderSessionInfo" runat="server">
            <div>
                <div class="RowSpacer"></div>
                <div class="Row">
                    <tc:Label ID="LabelLoggedInAs" SkinID="Label" runat="server" Text="Logged As:" EnableViewState="false" />
                    <span class="Value"><tc:Label ID="LabelUserid" SkinID="Label" runat="server" /></span>
                </div>
                <div class="Row">
                    <tc:Label ID="LabelLoggedInFrom" SkinID="Label" runat="server" Text="Logged From:" EnableViewState="false" />
                    <span class="Value"><tc:Label ID="LabelLoggedInFromIP" SkinID="Label" runat="server" /></span>
                </div>
                <div class="Row">
                    <tc:Label ID="LabelLastLogin" SkinID="Label" runat="server" Text="Last Login:" EnableViewState="false" />
                    <span class="Value"><tc:Label ID="LabelLastLoginDate" SkinID="Label" runat="server" /></span>
                </div>

                <div class="RowCentered">
                    <asp:PlaceHolder ID="PlaceHolderEditOwnDetailsLink" runat="server" Visible="false">&nbsp;<tc:HyperLink ID="HyperLinkMyDetails" SkinID="HyperLinkCommand" runat="server" NavigateUrl="~/Interface/Base/EditMyDetails.aspx" Text="[ My Profile ]" EnableViewState="false" /></asp:PlaceHolder><asp:PlaceHolder ID="PlaceHolderChangePasswordLink" runat="server" Visible="false">&nbsp;<tc:LinkButton ID="LinkButtonChangePassword" SkinID="LinkButton" runat="server" CommandName="ChangePassword" EnableViewState="false" OnClick="ProcessPasswordLinkCommand">[ Change Password ]</tc:LinkButton>&nbsp;</asp:PlaceHolder>
                </div>
                <div class="RowSpacer"></div>
            </div>
        </asp:PlaceHolder>
        <asp:PlaceHolder ID="PlaceHolderChangePassword" runat="server" Visible="false">
            <div>
                <div class="RowSpacer"></div>
                <div class="Row">
                    <tc:Label ID="LabelCurrentPassword" SkinID="Label" runat="server" Text="Current:" EnableViewState="false"/>
                    <span><tc:TextBox ID="TextBoxCurrentPassword" SkinID="TextBox" runat="server" TextMode="Password" /></span>
                </div>
                <div class="Row">
                    <tc:Label ID="LabelNewPassword" SkinID="Label" runat="server" Text="New:" EnableViewState="false"/>
                    <span><tc:TextBox ID="TextBoxNewPassword" SkinID="TextBox" runat="server" TextMode="Password" /></span>
                </div>
                <div class="Row">
                    <tc:Label ID="LabelVerifyNewPassword" SkinID="Label" runat="server" Text="Verify:" EnableViewState="false"/>
                    <span><tc:TextBox ID="TextBoxVerifyNewPassword" SkinID="TextBox" runat="server" TextMode="Password" /></span>
                </div>
                <div class="RowSpacer"></div>
                <div class="RowCentered">
                    &nbsp;<tc:LinkButton ID="LinkButtonCancelChangePassword" SkinID="LinkButton" runat="server" CommandName="CancelChangePassword" EnableViewState="false" OnClick="ProcessPasswordLinkCommand">[ Cancel ]</tc:LinkButton>
                    &nbsp;<tc:LinkButton ID="LinkButtonApplyPasswordChange" SkinID="LinkButton" runat="server" CommandName="ApplyPasswordChange" EnableViewState="false" OnClick="ProcessPasswordLinkCommand">[ Apply ]</tc:LinkButton>&nbsp;
                </div>
                <div class="RowSpacer"></div>
            </div>
        </asp:PlaceHolder>
        <asp:PlaceHolder ID="PlaceHolderMessage" runat="server" Visible="false">
            <div>
                <div class="RowSpacer"></div>
                <div class="RowCentered">
                    <tc:Message ID="Message1" runat="server" />
                </div>
                <div class="RowCentered">
                    &nbsp;<tc:LinkButton ID="LinkButtonPasswordChangedOK" SkinID="LinkButton" runat="server" CommandName="ChangePassword" EnableViewState="false" OnClick="ProcessPasswordLinkCommand">[ OK ]</tc:LinkButton><tc:LinkButton ID="LinkButtonPasswordErrorOK" SkinID="LinkButton" runat="server" CommandName="CancelChangePassword" OnClick="ProcessPasswordLinkCommand">[ OK ]</tc:LinkButton>&nbsp;
                </div>
                <div class="RowSpacer"></div>
            </div>
        </asp:PlaceHolder>
    </tc:XmlHttpPanel>
</telerik:RadAjaxPanel>
