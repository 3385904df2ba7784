<%@ Control Language="VB" CodeBehind="TranslatePages.ascx.vb" Inherits="Web.Base.TranslatePages1" AutoEventWireup="false" %>
<telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="TreeViewPages">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="TreeViewPages" />
                <telerik:AjaxUpdatedControl ControlID="PanelPageTitle" />
                <telerik:AjaxUpdatedControl ControlID="PanelPageIcon" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="LinkButtonAutoTranslatePageTitle">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="PanelPageTitle" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="LinkButtonAutoTranslateIcon">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="PanelPageIcon" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="TreeViewCategories">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="TreeViewCategories" />
                <telerik:AjaxUpdatedControl ControlID="PanelCategory" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="LinkButtonAutoTranslateCategory">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="PanelCategory" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="TreeViewGridColumns">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="TreeViewGridColumns" />
                <telerik:AjaxUpdatedControl ControlID="PanelColumn" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="LinkButtonAutoTranslateColumn">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="PanelColumn" />
            </UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
</telerik:RadAjaxManagerProxy>
<telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
<script type="text/javascript">
   function <%=ClientID %>OnClientTabSelected(sender, args){
     TCAdmin.LayoutManager.resizeHeaders();
   }
   function <%=ClientID %>Resize(){
        var multiPage =  $find("<%=RadMultiPagePages.ClientID %>");
        if(multiPage.get_selectedIndex()==0)
            TCAdmin.LayoutManager.resizeSplitter('<%=RadSplitter1.ClientID %>');
        else if(multiPage.get_selectedIndex()==1)
            TCAdmin.LayoutManager.resizeSplitter('<%=RadSplitter2.ClientID %>');
        else if(multiPage.get_selectedIndex()==2)
            TCAdmin.LayoutManager.resizeSplitter('<%=RadSplitter3.ClientID %>');
    }

    function webFormsPageInit() {
        TCAdmin.LayoutManager.showPageLoadingCover("body");
        TCAdmin.LayoutManager.addHeaderResizeScript(<%=ClientID %>Resize);
    }

    if(window.FullScreenMode){
        webFormsPageInit();
    }
</script>
</telerik:RadScriptBlock>
<tcadmin:Panel id="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer="true">
    <div>
        <table class="TCAdmin_FieldTable">
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelSelectedLanguage" runat="server" SkinID="Label" EnableViewState="false" Text="Language:"></tcadmin:Label></td>
                <td class="FieldValue"><tcadmin:Label ID="LabelSelectedLanguageDisplay" runat="server" SkinID="Label"></tcadmin:Label></td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
        <telerik:RadTabStrip ID="RadTabStripLanguageDetails" SkinID="RadTabStrip" runat="server" MultiPageID="RadMultiPagePages" SelectedIndex="0">
            <Tabs>
                <telerik:RadTab ID="TabPages" runat="server" Text="Pages & Icons" PageViewID="PageViewPages" Selected="true" />
                <telerik:RadTab ID="TabCategories" runat="server" Text="Page Categories" PageViewID="PageViewCategories" />
                <telerik:RadTab ID="TabGridColumns" runat="server" Text="Grid Columns" PageViewID="PageViewGridColumns" />
            </Tabs>
        </telerik:RadTabStrip>
        <Web:TabToolBar runat="server" ID="TabToolBar1"/>
    </div>
    <telerik:RadMultiPage ID="RadMultiPagePages" runat="server" SkinID="RadMultiPage" SelectedIndex="0">
        <telerik:RadPageView ID="PageViewPages" runat="server" SkinID="RadPageView">
            <telerik:RadSplitter ID="RadSplitter1" SkinID="RadSplitter" runat="server" BorderSize="0" Orientation="Vertical"
                VisibleDuringInit="false" PanesBorderSize="0">
                <telerik:RadPane ID="RadPaneLeft" SkinID="RadPane" runat="server" Width="250px">
                    <telerik:RadTreeView ID="TreeViewPages" runat="server" SkinID="RadTreeView">
                    </telerik:RadTreeView>
                </telerik:RadPane>
                <telerik:RadSplitBar ID="RadSplitBar1" CollapseMode="Backward" runat="server">
                </telerik:RadSplitBar>
                <telerik:RadPane ID="RadPaneRight" SkinID="RadPane" runat="server">
                    <tcadmin:Panel id="PanelPageTitle" runat="server" Visible="false">
                        <table class="TCAdmin_FieldTable">
                            <tr>
                                <td class="FieldName">
                                    <tcadmin:Label ID="LabelOriginalPageTitle" runat="server" SkinID="Label" Text="Original Title:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:Label ID="LabelOriginalPageTitleDisplay" runat="server" SkinID="Label" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <tcadmin:Label ID="LabelTranslatedTitle" runat="server" SkinID="Label" Text="Translated Title:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:TextBox ID="TextBoxTranslatedTitle" runat="server" SkinID="TextAreaWrap" TextMode="MultiLine" MaxLength="255" />
                                </td>
                            </tr>      
                            <tr><td></td><td>
                                <tcadmin:LinkButton id="LinkButtonAutoTranslatePageTitle" runat="server" SkinID="LinkButton" 
                                 text="[ Auto Translate ]" visible="false" ToolTip="Translate automatically using the Google translation service" />
                            </td></tr>
                        </table>
                    </tcadmin:Panel>
                    <tcadmin:Panel id="PanelPageIcon" runat="server" Visible="false">
                        <table class="TCAdmin_FieldTable">
                            <tr>
                                <td class="FieldName">
                                    <tcadmin:Label ID="LabelOriginalIconText" runat="server" SkinID="Label" Text="Original Text:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:Label ID="LabelOriginalIconTextDisplay" runat="server" SkinID="Label" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <tcadmin:Label ID="LabelTranslatedIconText" runat="server" SkinID="Label" Text="Translated Text:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:TextBox ID="TextBoxTranslatedIconText" runat="server" SkinID="TextAreaWrap" TextMode="MultiLine" MaxLength="255" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName">
                                    <tcadmin:Label ID="LabelOriginalIconDescription" runat="server" SkinID="Label" Text="Original Description:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:Label ID="LabelOriginalIconDescriptionDisplay" runat="server" SkinID="Label" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <tcadmin:Label ID="LabelTranslatedIconDescription" runat="server" SkinID="Label" Text="Translated Description:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:TextBox ID="TextBoxTranslatedIconDescription" runat="server" SkinID="TextAreaWrap" TextMode="MultiLine" MaxLength="255" />
                                </td>
                            </tr>      
                            <tr><td></td><td>
                                <tcadmin:LinkButton id="LinkButtonAutoTranslateIcon" runat="server" SkinID="LinkButton" 
                                 text="[ Auto Translate ]" visible="false" ToolTip="Translate automatically using the Google translation service" />
                            </td></tr>
                        </table>
                    </tcadmin:Panel>
                </telerik:RadPane>
            </telerik:RadSplitter>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewCategories" runat="server" SkinID="RadPageView">
            <telerik:RadSplitter ID="RadSplitter2" SkinID="RadSplitter" runat="server" BorderSize="0" Orientation="Vertical"
                VisibleDuringInit="false" PanesBorderSize="0">
                <telerik:RadPane ID="RadPane1" SkinID="RadPane" runat="server" Width="250px">
                    <telerik:RadTreeView ID="TreeViewCategories" runat="server" SkinID="RadTreeView">
                    </telerik:RadTreeView>
                </telerik:RadPane>
                <telerik:RadSplitBar ID="RadSplitBar2" CollapseMode="Backward" runat="server">
                </telerik:RadSplitBar>
                <telerik:RadPane ID="RadPane2" SkinID="RadPane" runat="server">
                    <tcadmin:Panel id="PanelCategory" runat="server" Visible="false">
                        <table class="TCAdmin_FieldTable">
                            <tr>
                                <td class="FieldName">
                                    <tcadmin:Label ID="LabelOriginalCategory" runat="server" SkinID="Label" Text="Original Category:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:Label ID="LabelOriginalCategoryDisplay" runat="server" SkinID="Label" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <tcadmin:Label ID="LabelTranslatedCategory" runat="server" SkinID="Label" Text="Translated Category:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:TextBox ID="TextBoxTranslatedCategory" runat="server" SkinID="TextAreaWrap" TextMode="MultiLine" MaxLength="100" />
                                </td>
                            </tr>      
                            <tr><td></td><td>
                                <tcadmin:LinkButton id="LinkButtonAutoTranslateCategory" runat="server" SkinID="LinkButton" 
                                 text="[ Auto Translate ]" visible="false" ToolTip="Translate automatically using the Google translation service" />
                            </td></tr>
                        </table>
                    </tcadmin:Panel>
                </telerik:RadPane>
            </telerik:RadSplitter>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewGridColumns" runat="server" SkinID="RadPageView">
            <telerik:RadSplitter ID="RadSplitter3" SkinID="RadSplitter" runat="server" BorderSize="0" Orientation="Vertical"
                VisibleDuringInit="false" PanesBorderSize="0">
                <telerik:RadPane ID="RadPane3" SkinID="RadPane" runat="server" Width="250px">
                    <telerik:RadTreeView ID="TreeViewGridColumns" runat="server" SkinID="RadTreeView">
                    </telerik:RadTreeView>
                </telerik:RadPane>
                <telerik:RadSplitBar ID="RadSplitBar3" CollapseMode="Backward" runat="server">
                </telerik:RadSplitBar>
                <telerik:RadPane ID="RadPane4" SkinID="RadPane" runat="server">
                    <tcadmin:Panel id="PanelColumn" runat="server" Visible="false">
                        <table class="TCAdmin_FieldTable">
                            <tr>
                                <td class="FieldName">
                                    <tcadmin:Label ID="LabelOriginalColumn" runat="server" SkinID="Label" Text="Original Column Header:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:Label ID="LabelOriginalColumnDisplay" runat="server" SkinID="Label" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <tcadmin:Label ID="LabelTranslatedColumn" runat="server" SkinID="Label" Text="Translated Column Header:" />
                                </td>
                                <td class="FieldValue">
                                    <tcadmin:TextBox ID="TextBoxTranslatedColumn" runat="server" SkinID="TextAreaWrap" TextMode="MultiLine" MaxLength="100" />
                                </td>
                            </tr>      
                            <tr><td></td><td>
                                <tcadmin:LinkButton id="LinkButtonAutoTranslateColumn" runat="server" SkinID="LinkButton" 
                                 text="[ Auto Translate ]" visible="false" ToolTip="Translate automatically using the Google translation service" />
                            </td></tr>
                        </table>
                    </tcadmin:Panel>
                </telerik:RadPane>
            </telerik:RadSplitter>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</tcadmin:Panel>
