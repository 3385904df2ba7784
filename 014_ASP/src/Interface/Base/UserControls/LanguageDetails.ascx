<%@ Import Namespace="TCAdmin.SDK" %>
<%@ Import Namespace="Web.Base" %>
<%@ Control Language="vb" AutoEventWireup="true" CodeFile="LanguageDetails.ascx.vb" Inherits="Web.Base.LanguageDetails" %>
<%@ Register TagPrefix="TCAdminWeb" Namespace="TCAdmin.SDK.Web.UI" Assembly="TCAdmin.SDK.Web" %>
<%@ Register Src="~/Interface/Base/UserControls/TabToolBar.ascx" TagPrefix="uc1" TagName="TabToolBar" %>

<TCAdminWeb:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server" />
<TCAdminWeb:Panel ID="PanelContainer" runat="server" IsHeaderContainer="true" skinid="Panel">
    <div>
        <TCAdminWeb:RadTabStrip ID="RadTabStripLanguageDetails" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageLanguageDetails" SelectedIndex="0">
            <Tabs>
                <TCAdminWeb:RadTab ID="TabLanguageInfo" runat="server" Text="Language Information" PageViewID="PageViewLanguageInfo" Selected="true" Visible="false" />
            </Tabs>
        </TCAdminWeb:RadTabStrip>
        <uc1:TabToolBar runat="server" ID="TabToolBar1" />
    </div>
    <TCAdminWeb:RadMultiPage ID="RadMultiPageLanguageDetails" runat="server" SelectedIndex="0" SkinID="RadMultiPage">
        <TCAdminWeb:RadPageView ID="PageViewLanguageInfo" runat="server" SkinID="RadPageView">
            <table class="FieldsTable">
                <tr>
                    <td class="FieldName">
                        <TCAdminWeb:Label ID="LabelId" runat="server" SkinID="Label" Text="Id:"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:Label ID="LabelIdDisplay" runat="server" SkinID="Label"></TCAdminWeb:Label></td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdminWeb:Label ID="LabelName" runat="server" SkinID="Label" Text="Name:"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:TextBox ID="TextBoxName" runat="server" SkinID="TextBox"></TCAdminWeb:TextBox><TCAdminWeb:DropDownList ID="DropDownListLanguages" runat="server" SkinID="DropDownList" DataValueField="Name" DataTextField="NativeName" AutoPostBack="true"></TCAdminWeb:DropDownList></td>
                </tr>
                <tr>
                    <td class="FieldName"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:CheckBox ID="CheckBoxDefault" runat="server" Text="Default language"></TCAdminWeb:CheckBox></td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdminWeb:Label ID="LabelNumberFormat" runat="server" SkinID="Label" Text="Number Format:"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:Label ID="LabelNumberDisplay" runat="server" SkinID="Label"></TCAdminWeb:Label></td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdminWeb:Label ID="LabelTimeFormat" runat="server" SkinID="Label" Text="Time Format:"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:Label ID="LabelTimeDisplay" runat="server" SkinID="Label"></TCAdminWeb:Label></td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdminWeb:Label ID="LabelShortDateFormat" runat="server" SkinID="Label" Text="Short Date Format:"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:Label ID="LabelShortDateDisplay" runat="server" SkinID="Label"></TCAdminWeb:Label></td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdminWeb:Label ID="LabelLongDateFormat" runat="server" SkinID="Label" Text="Long Date Format:"></TCAdminWeb:Label></td>
                    <td class="FieldValue">
                        <TCAdminWeb:Label ID="LabelLongDateDisplay" runat="server" SkinID="Label"></TCAdminWeb:Label></td>
                </tr>
            </table>
        </TCAdminWeb:RadPageView>
    </TCAdminWeb:RadMultiPage>
</TCAdminWeb:Panel>
