<%@ Control Language="vb" AutoEventWireup="false" CodeBehind="GameTrackerDotComConfig.ascx.vb" Inherits="Web.GameHosting.GameTrackerDotComConfig1" %> 
<%@ Register Src="~/Interface/Base/UserControls/TabToolBar.ascx" TagPrefix="TCAdmin" TagName="TabToolBar" %>
<%@ Register Src="~/Interface/Base/UserControls/RecordInformation.ascx" TagPrefix="TCAdmin" TagName="RecordInformation" %>
<telerik:RadAjaxManagerProxy runat="server" ID="RadAjaxManager1">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="LinkButtonDownloadGames">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="DropDownListGames" />
            </UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
</telerik:RadAjaxManagerProxy>
<tcadmin:Panel runat="server" ID="PanelContainer" SkinID="Panel" IsHeaderContainer="true">
<div>
        <telerik:RadTabStrip ID="RadTabStripMonitoringConfig" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageMonitoringConfig" SelectedIndex="0">
            <Tabs>
                <telerik:RadTab Text="General Information" PageViewID="PageViewGeneral" ID="TabGeneral"></telerik:RadTab>
                <telerik:RadTab Text="Custom Code" PageViewID="PageViewCustomCode" ID="TabCustomCode"></telerik:RadTab>
            </Tabs>
        </telerik:RadTabStrip>
        <TCAdmin:TabToolBar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
    <telerik:RadMultiPage ID="RadMultiPageMonitoringConfig" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
        <telerik:RadPageView ID="PageViewGeneral" runat="server" SkinID="RadPageView">
            <tcadmin:Panel runat="server" ID="PanelGeneralContainer">
                <table class="StandardTable">
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxEnableIntegration" SkinID="CheckBox" Text="Enable GameTracker.com integration" ToolTip="Enable GameTracker.com banners and widgets." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxSubmitAfterCreating" SkinID="CheckBox" Text="Automatically submit public services" ToolTip="Submits public services to GameTracker.com after being created." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxSubmitAfterCreatingPrivate" SkinID="CheckBox" Text="Automatically submit private services" ToolTip="Submits private services to GameTracker.com after being created." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxEnableUserSubmission" SkinID="CheckBox" Text="Allow manual submission by user" ToolTip="Allow the user to submit the service manually. Administrators will always have this option enabled." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName"><tcadmin:Label runat="server" ID="LabelGameType" SkinID="Label" Text="Type:" EnableViewState="false" /></td>
                        <td class="FieldValue">
                            <tcadmin:DropDownList runat="server" ID="DropDownListGames"  DataTextField="Value" DataValueField="Key" ToolTip="Select the game or voice server type."/>
                            <tcadmin:LinkButton runat="server" SkinID="LinkButton" ID="LinkButtonDownloadGames" ToolTip="Update the list of games supported by GameTracker.com">
                                <tcadmin:Image runat="server" SkinID="ImageRestart" ID="ImageRestart" />
                            </tcadmin:LinkButton>
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <tcadmin:Label runat="server" ID="LabelBanners" SkinID="Label" Text="Server Banners" EnableViewState="false" />
                        </td>
                        <td class="FieldValue">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxDisplay560x85Banner" SkinID="CheckBox" Text="Display the 560x95 banner" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxDisplay350x20Banner" SkinID="CheckBox" Text="Display the 350x20 banner" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxDisplay160Banner" SkinID="CheckBox" Text="Display the 160px vertical banner" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldNameWithHelp">
                        </td>
                        <td class="FieldValueWithHelp">
                            <TCAdmin:CheckBox runat="server" ID="CheckBoxDisplayHtmlBanner" SkinID="CheckBox" Text="Display the HTML vertical banner" />
                        </td>
                    </tr>
                    <TCAdmin:RecordInformation runat="server" ID="RecordInformation1" />
                    <tr>
                        <td class="TCAdmin_VerticalSpacer" colspan="2">
                        </td>
                    </tr>
                </table>
            </tcadmin:Panel>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewCustomCode" runat="server" SkinID="RadPageView">
            <table class="StandardTable">
                <tr>
                    <td class="FieldNameWithHelp">
                        <tcadmin:Label runat="server" ID="LabelCustom560x95BannerCode" SkinID="Label" Text="Custom 560x95 Banner Code" EnableViewState="false" />
                    </td>
                    <td class="FieldValueWithHelp">
                        <telerik:RadTabStrip ID="RadTabStripCustom560x95BannerCode" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageCustom560x95BannerCode" SelectedIndex="0" Width="350">
                            <Tabs>
                                <telerik:RadTab Text="Website/Blog Code" ID="TabCustom560x95BannerHtmlCode" PageViewID="PageViewCustom560x95BannerHtmlCode" Selected="true" />
                                <telerik:RadTab Text="Forum Code" ID="TabCustom560x95BannerForumCode" PageViewID="PageViewCustom560x95BannerForumCode" />
                            </Tabs>
                        </telerik:RadTabStrip>
                        <telerik:RadMultiPage ID="RadMultiPageCustom560x95BannerCode" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
                            <telerik:RadPageView ID="PageViewCustom560x95BannerHtmlCode" runat="server" SkinID="RadPageView" Selected="true">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustom560x95BannerHtmlCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the 560x95 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                            <telerik:RadPageView ID="PageViewCustom560x95BannerForumCode" runat="server" SkinID="RadPageView">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustom560x95BannerForumCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the 560x95 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                        </telerik:RadMultiPage>
                    </td>
                </tr>
                <tr>
                    <td class="FieldNameWithHelp">
                        <tcadmin:Label runat="server" ID="LabelCustom350x20BannerCode" SkinID="Label" Text="Custom 350x20 Banner Code" EnableViewState="false" />
                    </td>
                    <td class="FieldValueWithHelp">
                        <telerik:RadTabStrip ID="RadTabStripCustom350x20BannerCode" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageCustom350x20BannerCode" SelectedIndex="0" Width="350">
                            <Tabs>
                                <telerik:RadTab Text="Website/Blog Code" ID="TabCustom350x20BannerHtmlCode" PageViewID="PageViewCustom350x20BannerHtmlCode" Selected="true" />
                                <telerik:RadTab Text="Forum Code" ID="TabCustom350x20BannerForumCode" PageViewID="PageViewCustom350x20BannerForumCode" />
                            </Tabs>
                        </telerik:RadTabStrip>
                        <telerik:RadMultiPage ID="RadMultiPageCustom350x20BannerCode" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
                            <telerik:RadPageView ID="PageViewCustom350x20BannerHtmlCode" runat="server" SkinID="RadPageView" Selected="true">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustom350x20BannerHtmlCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the 350x20 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                            <telerik:RadPageView ID="PageViewCustom350x20BannerForumCode" runat="server" SkinID="RadPageView">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustom350x20BannerForumCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the 350x20 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                        </telerik:RadMultiPage>
                    </td>
                </tr>
                <tr>
                    <td class="FieldNameWithHelp">
                        <tcadmin:Label runat="server" ID="LabelCustom160BannerCode" SkinID="Label" Text="Custom 160px Vertical Banner Code" EnableViewState="false" />
                    </td>
                    <td class="FieldValueWithHelp">
                        <telerik:RadTabStrip ID="RadTabStripCustom160BannerCode" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageCustom160BannerCode" SelectedIndex="0" Width="350">
                            <Tabs>
                                <telerik:RadTab Text="Website/Blog Code" ID="TabCustom160BannerHtmlCode" PageViewID="PageViewCustom160BannerHtmlCode" Selected="true" />
                                <telerik:RadTab Text="Forum Code" ID="TabCustom160BannerForumCode" PageViewID="PageViewCustom160BannerForumCode" />
                            </Tabs>
                        </telerik:RadTabStrip>
                        <telerik:RadMultiPage ID="RadMultiPageCustom160BannerCode" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
                            <telerik:RadPageView ID="PageViewCustom160BannerHtmlCode" runat="server" SkinID="RadPageView" Selected="true">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustom160BannerHtmlCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the 160px vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                            <telerik:RadPageView ID="PageViewCustom160BannerForumCode" runat="server" SkinID="RadPageView">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustom160BannerForumCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the 160px vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                        </telerik:RadMultiPage>
                    </td>
                </tr>
                <tr>
                    <td class="FieldNameWithHelp">
                        <tcadmin:Label runat="server" ID="LabelCustomHtmlBannerCode" SkinID="Label" Text="Custom Html Banner Code" EnableViewState="false" />
                    </td>
                    <td class="FieldValueWithHelp">
                        <telerik:RadTabStrip ID="RadTabStripCustomHtmlBannerCode" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageCustomHtmlBannerCode" SelectedIndex="0" Width="350">
                            <Tabs>
                                <telerik:RadTab Text="Website/Blog Code" ID="TabCustomHtmlBannerHtmlCode" PageViewID="PageViewCustomHtmlBannerHtmlCode" Selected="true" />
                                <telerik:RadTab Text="Forum Code" ID="TabCustomHtmlBannerForumCode" PageViewID="PageViewCustomHtmlBannerForumCode" />
                            </Tabs>
                        </telerik:RadTabStrip>
                        <telerik:RadMultiPage ID="RadMultiPageCustomHtmlBannerCode" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
                            <telerik:RadPageView ID="PageViewCustomHtmlBannerHtmlCode" runat="server" SkinID="RadPageView" Selected="true">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustomHtmlBannerHtmlCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the HTML vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                            <telerik:RadPageView ID="PageViewCustomHtmlBannerForumCode" runat="server" SkinID="RadPageView">
                                <TCAdmin:TextBox runat="server" ID="TextBoxCustomHtmlBannerForumCode" SkinID="TextAreaWrap" TextMode="MultiLine" Width="560px" Height="95px" ToolTip="Custom code for the HTML vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port." />
                            </telerik:RadPageView>
                        </telerik:RadMultiPage>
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
</tcadmin:Panel>
