<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.ServerComponents1" %>
<telerik:RadAjaxManagerProxy ID="RadAjaxManagerProxy1" runat="server">
</telerik:RadAjaxManagerProxy>
<table border="0" cellpadding="0" cellspacing="0" class="Table">
    <tr>
        <td class="Top">
            <telerik:RadTabStrip ID="RadTabStripServerComponents" runat="server" SkinID="RadTabStrip"
                MultiPageID="RadMultiPageServerComponents" SelectedIndex="0">
                <Tabs>
                    <telerik:RadTab ID="TabServerComponents" runat="server" Text="Server Components"
                        PageViewID="PageViewServerComponents">
                    </telerik:RadTab>
                </Tabs>
            </telerik:RadTabStrip>
            <base:TabToolBar ID="TabToolBar1" runat="server" />
        </td>
    </tr>
    <tr>
        <td>
            <telerik:RadMultiPage ID="RadMultiPageServerComponents" runat="server" SkinID="RadTabStrip"
                SelectedIndex="0">
                <telerik:RadPageView ID="PageViewServerComponents" runat="server" SkinID="RadPageView"
                    Selected="true">
                    <div class="TabContent">
                        <base:Grid ID="GridComponents" runat="server" DataSourceAssembly="TCAdmin.SDK" DataSourceClass="TCAdmin.SDK.Objects.ModuleComponent"
                            ShowCursorOnMouseOverRow="false" EnableFiltering="false" EnableRowSelection="true" 
                            EnableMultiRowSelection="true" EnableSelectAll="false" EnableExport="true" EnableRefresh="true" EnableSorting="true">
                        </base:Grid>
                    </div>
                </telerik:RadPageView>
            </telerik:RadMultiPage>
        </td>
    </tr>
</table>
