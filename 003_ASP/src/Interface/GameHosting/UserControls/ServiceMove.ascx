<%@ Control  Language="VB" AutoEventWireup="false" Inherits="Web.GameHosting.ServiceMove" %>
<%@ Reference Page="~/Base/Details.aspx" %>

<TCAdmin:Panel runat="server" ID="PanelContainer" SkinID="Panel" IsHeaderContainer="True">
<div>
    <telerik:RadTabStrip runat="server" ID="RadTabStripMove" SkinID="RadTabStrip" MultiPageID="RadMultiPageMove" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab Text="Configuration" ID="TabConfig" PageViewID="PageViewConfig">
            </telerik:RadTab>
            <telerik:RadTab Text="Advanced" ID="TabAdvanced" PageViewID="PageViewAdvanced"></telerik:RadTab>
        </Tabs>
    </telerik:RadTabStrip>
    <lnd:tabtoolbar runat="server" ID="TabToolBar1" />
</div>
<telerik:RadMultiPage runat="server" SkinID="RadMultiPage" ID="RadMultiPageMove" SelectedIndex="0" ScrollBars="Auto">
    <telerik:RadPageView runat="server" Skinid="RadPageView" ID="PageViewConfig" Selected="True">
        <TCAdmin:Panel runat="server" ID="PanelConfig">
            <table class="TCAdmin_Panels">
                <tr>
                    <td class="FieldName">
                            <TCAdmin:Label runat="server" ID="LabelMoveTo" EnableViewState="false" SkinID="Label" Text="Move To:"></TCAdmin:Label>
                        </td>
                        <td class="FieldValue">
                            <lnd:ServerSelection runat="server" ID="Servers1" AddEmptyItem="true" AutoDataBind="false" UseDefaultDataSource="false" AutoPostBack="true" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <TCAdmin:Label runat="server" ID="LabelServerIp" EnableViewState="false" SkinID="Label" Text="Ip Address:"></TCAdmin:Label>
                        </td>
                        <td class="FieldValue">
                            <TCAdmin:DropDownList runat="server" ID="DropDownListServerIps" SkinID="DropDownList" DataTextField="IpAddress" DataValueField="IpAddress"></TCAdmin:DropDownList>
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName"></td>
                        <td class="FieldValue"><TCAdmin:CheckBox runat="server" ID="CheckBoxKeepOriginal" Text="Keep original service" ToolTip="If checked, the original service will not be deleted. You will have one service on each server with the same configuration." ></TCAdmin:CheckBox></td>
                    </tr>
                    <tr>
                        <td class="TCAdmin_VerticalSpacer" colspan="2">
                        </td>
                    </tr>
            </table>
        </TCAdmin:Panel>
    </telerik:RadPageView>
    <telerik:RadPageView runat="server" Skinid="RadPageView" ID="PageViewAdvanced">
        <TCAdmin:Panel runat="server" ID="PanelAdvanced">
            <table class="TCAdmin_Panels">
                <tr>
                    <td class="FieldName">
                            <TCAdmin:Label runat="server" ID="LabelScheduleMove" EnableViewState="false" SkinID="Label" Text="Move:"></TCAdmin:Label>
                        </td>
                        <td class="FieldValue">
                            <TCAdmin:RadioButton runat="server" ID="RadioButtonMoveNow" SkinID="RadioButton" Checked="true" GroupName="MoveSchedule" Text="Now" AutoPostBack="true" />
                            <TCAdmin:RadioButton runat="server" ID="RadioButtonMoveTime" SkinID="RadioButton" GroupName="MoveSchedule" Text="At the specified time" AutoPostBack="true" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <TCAdmin:Label runat="server" ID="LabelCreateTime" EnableViewState="false" SkinID="Label" Text="Move Time:"></TCAdmin:Label>
                        </td>
                        <td class="FieldValue">
                            <lnd:DateTimePicker runat="server" ID="DateTimeMoveTime" />
                        </td>
                    </tr>
                    <tr>
                        <td class="TCAdmin_VerticalSpacer" colspan="2">
                        </td>
                    </tr>
                </table>
         </TCAdmin:Panel>
    </telerik:RadPageView>
</telerik:RadMultiPage>
</TCAdmin:Panel>
