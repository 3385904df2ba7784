<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GameHosting.GameConfigFileFormBuilder1" %><Telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server">
    <AjaxSettings>
        <Telerik:AjaxSetting AjaxControlID="RadTabStripConfigEditor">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="RadTabStripConfigEditor"></Telerik:AjaxUpdatedControl>
                <Telerik:AjaxUpdatedControl ControlID="RadMultiPageConfigurationEditor"></Telerik:AjaxUpdatedControl>
            </UpdatedControls>
        </Telerik:AjaxSetting>
    </AjaxSettings>
</Telerik:RadAjaxManagerProxy>
<tcwebcontrols:Panel ID="PanelContainer" runat="server" IsHeaderContainer="true" SkinID="Panel">
<div>
    <Telerik:RadTabStrip ID="RadTabStripConfigEditor" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageConfigurationEditor">
        <Tabs>
            <Telerik:RadTab runat="server" Text="Configuration Editor" ID="TabConfigEditorDesign" PageViewID="PageViewConfigEditorDesign" PostBack="false" Selected="true">
            </Telerik:RadTab>
            <Telerik:RadTab runat="server" ID="TabConfigEditorPreview" Text="Preview" PageViewID="PageViewConfigEditorPreview" PostBack="true">
            </Telerik:RadTab>
        </Tabs>
    </Telerik:RadTabStrip>
    <tcadmin:tabtoolbar ID="TabToolBar1" runat="server" />
</div>
<Telerik:RadMultiPage ID="RadMultiPageConfigurationEditor" runat="server" SkinID="RadMultiPage">
    <Telerik:RadPageView ID="PageViewConfigEditorDesign" Selected="true" runat="server" SkinID="RadPageView">
        <web:FormBuilder ID="FormBuilder1" runat="server" DynamicFormSource="TCAdmin.GameHosting.SDK.Objects.GameConfigFile" />
    </Telerik:RadPageView>
    <Telerik:RadPageView ID="PageViewConfigEditorPreview" runat="server" SkinID="RadPageView">
        <TCWebControls:Panel ID="PanelViewerWrapper" runat="server">
            <web:FormViewer ID="FormViewer1" runat="server" />
        </TCWebControls:Panel>
    </Telerik:RadPageView>
</Telerik:RadMultiPage>
</tcwebcontrols:Panel>
