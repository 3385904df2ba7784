<%@ Control Language="VB" AutoEventWireup="false" CodeFile="ServiceConfigFiles.ascx.vb" Inherits="Web.GameHosting.ServiceConfigFiles1" %>
<%@ Register Src="~/Interface/Base/UserControls/TabToolBar.ascx" TagName="TabToolBar" TagPrefix="uc2" %>
<%@ Register Src="~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx" TagName="FormViewer"
    TagPrefix="uc1" %>
<asp:Panel runat="server" ID="PanelContainer" IsHeaderContainer="true" SkinID="Panel">
    <div>
        <telerik:RadTabStrip runat="server" ID="RadTabStripConfigFilesLines" SkinID="RadTabStrip"
            MultiPageID="" SelectedIndex="0">
            <Tabs>
                <telerik:RadTab runat="server" ID="TabConfigFiles" PageViewID="" Text="Configuration Files"
                    Selected="true" />
            </Tabs>
        </telerik:RadTabStrip>
        <uc2:TabToolBar runat="server" ID="TabToolBar1" />
    </div>
    <div style="display:block;">
    <telerik:RadMultiPage runat="server" ID="RadMultiPageConfigFiles" SkinID="RadMultiPage" SelectedIndex="0" ScrollBars="Both | Vertical">
        <telerik:pageView runat="server" ID="PageViewConfigFiles" SkinID="RadPageView" Selected="true" Style="overflow:hidden;">
            <TCAdmin:RadGrid runat="server" ID="GridConfigFiles" SkinID="SimpleGrid" AutoGenerateColumns="false"
                GridLines="None" Height="100%" EnableLinqExpressions="false">
                <MasterTableView CommandItemDisplay="None" CurrentResetPageIndexAction="SetPageIndexToFirst" DataKeyNames="Name">
                    <Columns>
                        <telerik:GridTemplateColumn HeaderText="Name" UniqueName="Name">
                            <ItemTemplate>
                               <! -- File links -->
                               <TCAdmin:Image runat="server" ID="Favorite" SkinID="FileManFav" visible='<%# CInt(Eval("FileId")) < 0%>' />
                                <TCAdmin:Image runat="server" ID="Icon" visible='<%# CInt(Eval("FileId")) >= 0%>' ImageUrl='<%# Convert.ToString(Eval("IconImage"))%>' />
                                <TCAdmin:Label runat="server" SkinID="Label" ID="Name" Text='<%# Convert.ToString(Eval("DisplayName"))%>' />
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridBoundColumn HeaderText="Description" UniqueName="Description" DataField="Description" />
                        <telerik:GridTemplateColumn HeaderText="Actions" UniqueName="Actions">
                            <ItemTemplate>
                                <div runat="server" style="float:left;padding-right:5px;" id="DivTextPadding" visible='<%# CBool(Eval("ShowTextEditor"))%>'><TCAdmin:LinkButton runat="server" SkinID="LinkButton" ID="LinkButtonTextEditor" CommandName="TextEditor" CommandArgument='<%# Convert.ToString(Eval("FileId"))%>' Text='<%# Convert.ToString(Button_TextEditor)%>' visible='<%# CBool(Eval("ShowTextEditor"))%>' AvailableInDemoMode="true" OnLoad="GridLinkButtonLoad" OnClick="GridLinkButtonClick" />&nbsp;</div>
                                <span style="float:left;"><TCAdmin:LinkButton runat="server" SkinID="LinkButton" ID="LinkButtonConfigEditor" CommandName="ConfigEditor" CommandArgument='<%# Convert.ToString(Eval("FileId"))%>' Text='<%# Convert.ToString(Button_ConfigEditor)%>' visible='<%# CBool(Eval("ShowConfigEditor"))%>' AvailableInDemoMode="true" OnLoad="GridLinkButtonLoad" OnClick="GridLinkButtonClick" /></span>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridBoundColumn UniqueName="GroupName" DataField="GroupName" Visible="false" HeaderText="" />
                    </Columns>
                </MasterTableView>
                <ClientSettings>
                    <Scrolling AllowScroll="true" UseStaticHeaders="true" SaveScrollPosition="true" />
                    <ClientEvents OnGridCreated="GridCreated" OnRowMouseOver="onRowMouseOverNoPointer" OnRowMouseOut="onRowMouseOut"></ClientEvents>
                </ClientSettings>
            </TCAdmin:RadGrid>
        </telerik:pageView>
        <telerik:pageView runat="server" ID="PageViewTextEditor" SkinID="RadPageView">
            <TCAdmin:TextBox runat="server" SkinID="TextAreaLargeScript" ID="TextBoxEditor" TextMode="MultiLine" />
        </telerik:pageView>
        <telerik:pageView runat="server" ID="PageViewConfigEditor" SkinID="RadPageView">
            <uc1:FormViewer runat="server" ID="FormViewer1" />
        </telerik:pageView>
    </telerik:RadMultiPage>
    </div>
</asp:Panel>
<telerik:RadScriptBlock runat="server" ID="RadScriptBlock1">
<script type="text/javascript">
    function GridCreated(sender, args) {
        TCAdmin.LayoutManager.addHeaderResizeScript("resizeGridToMaxHeight('" + sender.get_id() + "')");
    }
</script>
</telerik:RadScriptBlock>
