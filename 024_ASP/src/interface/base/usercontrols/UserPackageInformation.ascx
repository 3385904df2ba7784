<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.UserPackageInformation" %>
<%@ Import Namespace="TCAdmin.GameHosting.SDK.Objects" %>
<%@ Import Namespace="TCAdmin.GameHosting.SDK" %>
<%@ Import Namespace="TCAdmin.SDK.Security" %>
<%@ Import Namespace="TCAdmin.SDK.Objects" %>
<%@ Import Namespace="TCAdmin.SDK" %>
<sdk:Panel runat="server" ID="PanelContainer" SkinID="Panel" IsHeaderContainer="true">
    <div class="BottomBorder">
        <telerik:RadTabStrip ID="RadTabStripPackageHome" runat="server" SkinID="RadTabStrip" SelectedIndex="0" MultiPageID="RadMultiPagePackageHome">
            <Tabs>
                <telerik:RadTab ID="TabPackageInfo" runat="server" Text="$[UserPackage.PackageName]" PageViewID="PageViewPackageInfo">
                </telerik:RadTab>
                <telerik:RadTab ID="TabPackageSummary" Text="Summary" PageViewID="PageViewPackageSummary" runat="server">
                </telerik:RadTab>
                <telerik:RadTab ID="TabPackageActions" Text="Actions" PageViewID="PageViewPackageActions" runat="server">
                </telerik:RadTab>
            </Tabs>
        </telerik:RadTabStrip>
    </div>
    <telerik:RadMultiPage ID="RadMultiPagePackageHome" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
            <telerik:RadPageView ID="PageViewPackageInfo" runat="server" SkinID="RadPageView">
            <div class="TabContent">
                <table class="Table">
                    <tr>
                        <td class="FieldLabel">
                            <sdk:Label ID="LabelUserPackageStatus" runat="server" SkinID="Label" EnableViewState="false">Status:</sdk:Label>
                        </td>
                        <td class="FieldValue">
                            <sdk:Label ID="LabelUserPackageStatusDisplay" runat="server" SkinID="Label" EnableViewState="false" EnumType="TCAdmin.SDK.Resources.Objects.PackageStatus" EnumAssembly="TCAdmin.SDK">
                            </sdk:Label>
                        </td>
                    </tr>
                    <sdk:PlaceHolder ID="PlaceHolderRecordInformation" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({07405876-e8c2-4b24-a774-4ef57f596384,-1,16})"><base:RecordInformation ID="RecordInformation1" runat="server" />
                        <tr>
                        </tr>
                        <sdk:Button SkinID="SaveButton" ID="ButtonSavePackage" runat="server" EnableViewState="false" Text="Save" DefaultButton="true"></sdk:Button>
                            </td>
                        </tr>
                    </sdk:PlaceHolder>
                    <tr>
                        <td class="Centered TCAdmin_VerticalSpacer" colspan="2">
                            <sdk:Message ID="Message1" runat="server" SkinID="Message">
                            </sdk:Message>
                        </td>
                    </tr>
                </table>
                </div>
            </telerik:RadPageView>
            <telerik:RadPageView ID="PageViewPackageSummary" runat="server" SkinID="RadPageView">
            <table class="Table">
                <sdk:PlaceHolder ID="PlaceHolderSummary" runat="server"></sdk:PlaceHolder>
                    <tr>
                        <td class="TCAdmin_VerticalSpacer" colspan="2">
                        </td>
                    </tr>
                </table>
            </telerik:RadPageView>
            <telerik:RadPageView ID="PageViewPackageActions" runat="server" SkinID="RadPageView">
                <sdk:Panel ID="PanelActions" runat="server">
                    <table class="Table">
                        <sdk:PlaceHolder ID="PlaceHolderActions" runat="server"></sdk:PlaceHolder>
                        <tr>
                            <td class="TCAdmin_VerticalSpacer" colspan="2">
                            </td>
                        </tr>
                    </table>
                </sdk:Panel>
            </telerik:RadPageView>
        </telerik:RadMultiPage>
</sdk:Panel>
