<%@ Reference Control="~/interface/base/usercontrols/tabtoolbar.ascx" %>
<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.UserPackageDetails" DynamicTabsType="UserPackageDetails" DynamicTabsTabStrip="RadTabStripUserPackageDetails" %>
<%@ Import Namespace="System.Web.UI" %>
<%@ Import Namespace="Telerik.Web.UI" %>
<TCAdmin:Panel ID="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer
    ="True">
<div>
    <telerik:RadTabStrip ID="RadTabStripUserPackageDetails" SkinID="RadTabStrip" MultiPageID="RadMultiPageUserPackageDetails"
        SelectedIndex="0" runat="server">
        <Tabs>
            <telerik:RadTab ID="TabServerIpInfo" PageViewID="PageViewUserPackageInformation" Text="User Package">
            </telerik:RadTab>
        </Tabs>
    </telerik:RadTabStrip>
    <uc2:TabToolBar ID="TabToolBar1" runat="server" />
</div>
<div style="display:block;">
<telerik:RadMultiPage SkinID="RadMultiPage" ID="RadMultiPageUserPackageDetails" SelectedIndex="0"
    runat="server">
        <telerik:RadPageView ID="PageViewUserPackageInformation" runat="server" SkinID="RadPageView"
            Selected="True">
            <table class="FieldTable">
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label ID="LabelPackage" runat="server" SkinID="Label" EnableViewState="False">Package:</TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList ID="DropDownListPackage" runat="server" SkinID="DropDownList"
                            ToolTip="The package that is assigned to this user." DataValueField="PackageId"
                            DataTextField="Name">
                        </TCAdmin:DropDownList>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label ID="LabelStatus" runat="server" SkinID="Label" EnableViewState="False">Status:</TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList ID="DropDownListStatus" runat="server" SkinID="DropDownList"
                            ToolTip="This package's status." EnumType="TCAdmin.SDK.Resources.Objects.PackageStatus"
                            EnumAssembly="TCAdmin.SDK">
                        </TCAdmin:DropDownList>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label ID="LabelBillingId" runat="server" SkinID="Label" EnableViewState="False">Billing Id:</TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox ID="TextBoxBillingId" runat="server" SkinID="TextBox" MaxLength="25"
                            ToolTip="The package's id in your billing software.">
                        </TCAdmin:TextBox>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label ID="LabelBillingStatus" runat="server" SkinID="Label" EnableViewState="False">Billing Status:</TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList ID="DropDownListBillingStatus" runat="server" SkinID="DropDownList"
                            ToolTip="The package's status in your billing software." EnumType="TCAdmin.SDK.Resources.Objects.BillingStatus"
                            EnumAssembly="TCAdmin.SDK">
                        </TCAdmin:DropDownList>
                    </td>
                </tr>
                <uc2:RecordInformation ID="RecordInformation1" runat="server" />
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</TCAdmin:Panel>
