<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.ResellerPackageDetails" DynamicTabsType="PackageDetails" DynamicTabsTabStrip="RadTabStripPackageDetails" %>
<%@ Register Src="~/Interface/Base/UserControls/RecordInformation.ascx" TagPrefix="TCWebBase" TagName="RecordInformation" %>
<%@ Register Src="~/Interface/Base/UserControls/TabToolBar.ascx" TagPrefix="TCWebBase" TagName="TabToolBar" %>
<telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server" />
<TCAdmin:Panel runat="server" id="PanelContainer" SkinID="Panel" IsHeaderContainer="true">
<div>
    <telerik:RadTabStrip runat="server" ID="RadTabStripPackageDetails" SkinID="RadTabStrip" MultiPageID="RadMultiPagePackageDetails" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab ID="TabPackageInfo" Text="Package Information" PageViewID="PageViewPackageDetails"></telerik:RadTab>
        </Tabs>
    </telerik:RadTabStrip>
    <TCWebBase:TabToolBar runat="server" ID="TabToolBar1"></TCWebBase:TabToolBar>
</div>
<div style="display:block;">
<telerik:RadMultiPage runat="server" ID="RadMultiPagePackageDetails" SkinID="RadMultiPage" SelectedIndex="0">
        <telerik:RadPageView runat="server" ID="PageViewPackageDetails" SkinID="RadPageView" Selected="true">
            <table class="CommonFormField">
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelName" SkinID="Label" Text="Name:"
                            EnableViewState="false" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox runat="server" ID="TextBoxName" SkinID="TextBox" 
                            ToolTip="The name used to identify this package." />
                        <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorName" ControlToValidate="TextBoxName" ValidationGroup="Package" ErrorMessage="The package's name is required." SetFocusOnError="True" Display="Dynamic" /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelMailTemplate" SkinID="Label" Text="Mail Template:"
                            EnableViewState="false" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList ID="DropDownListMailTemplate" runat="server" SkinID="DropDownList">
                        </TCAdmin:DropDownList>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:CheckBox runat="server" ID="CheckBoxEnabled" SkinID="CheckBox" Checked="true"
                            Text="Enabled" ToolTip="Enable this package to make it available." />
                    </td>
                </tr>
                <TCWebBase:RecordInformation runat="server" ID="RecordInformation1"></TCWebBase:RecordInformation>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</TCAdmin:Panel>
