<%@ Control Language="vb"  AutoEventWireup="false"  Inherits="Web.TaskScheduler.RecurringTaskDetails" %>
<%@ Register src="~/Interface/TaskScheduler/UserControls/Trigger.ascx" tagname="Trigger" tagprefix="uc4" %>
<%@ Register src="~/Interface/Base/UserControls/TabToolBar.ascx" tagname="TabToolBar" tagprefix="uc5" %>
<%@ Register src="~/Interface/Base/UserControls/RecordInformation.ascx" tagname="RecordInformation" tagprefix="uc6" %>
<%@ Register src="~/Interface/Base/UserControls/Grid/Grid.ascx" tagname="Grid" tagprefix="uc13" %>
<asp:Panel ID="PanelContainer" runat="server" IsHeaderContainer="True" SkinId="Panel">
<div>
    <telerik:RadTabStrip runat="server" MultiPageID="RadMultiPageTaskSettings" ID="RadTabStripTaskSettings" SkinID="RadTabStrip" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab runat="server" Text="Schedule" ID="TabGeneralSettings" PageViewID="PageViewTaskSettings"  >
            </telerik:RadTab>
            <telerik:RadTab runat="server" Text="Actions" ID="TabActions" PageViewID="PageViewActions"  >
            </telerik:RadTab>
        </Tabs>
    </telerik:RadTabStrip>
    <uc5:TabToolBar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
<telerik:RadMultiPage runat="server" ID="RadMultiPageTaskSettings" SkinId="RadMultiPage" SelectedIndex="0">
        <telerik:RadPageView ID="PageViewTaskSettings" runat="server" Selected="true" SkinID="RadPageView">
            <table class="FullWidth">
                <tr>
                    <td class="FieldName">
                        <sdk:Label runat="server" ID="LabelName" Text="Name:" EnableViewState="False" SkinID="Label" />
                    </td>
                    <td class="FieldValue">
                        <sdk:TextBox runat="server" ID="TextBoxName" ToolTip="The recurring task's name." SkinID="TextBox" />
                        <div class="Validator"><sdk:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorName" Display="Dynamic" 
                                    ControlToValidate="TextBoxName" ValidationGroup="RecurringTask" ErrorMessage="The recurring task's name is required." 
                                    SetFocusOnError="true" /></div>
                    </td>                    
                </tr>
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <sdk:CheckBox runat="server" ID="CheckBoxEnabled" Text="Enabled" ToolTip="Enable or disable the recurring task." Checked="true" SkinID="CheckBox" />
                    </td>
                </tr>
                <uc4:Trigger runat="server" ID="Trigger1" />
                <uc6:RecordInformation runat="server" ID="RecordInformation1" />
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewActions" runat="server" SkinID="RadPageView">
            <uc13:Grid runat="server" ID="GridActions" CanAddNew="True" EnableCache="False" 
                EnableExport="False" EnableFiltering="False" EnableGridSettings="False" 
                EnablePaging="False" ShowFooter="True" ShowHeader="True" 
                EnableRefresh="False" EnableSorting="False" AlwaysShowMessage="False" 
                EnableGrouping="False" />
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</asp:Panel>
