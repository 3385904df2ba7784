<%@ Control Language="VB" Inherits="Web.Base.DatacenterDetails" %>
<telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server" />
<sdk:Panel ID="PanelContainer" runat="server" SkinID="Panel" ApplyStyleSheetSkin="True" IsHeaderContainer="True">
<div>
    <telerik:RadTabStrip ID="RadTabStripDatacenterDetails" runat="server" SkinID="RadTabStrip" MultiPageID="RadMultiPageDatacenterDetails" SelectedIndex="0" ApplyStyleSheetSkin="True">
        <Tabs>
            <telerik:RadTab runat="server" Text="Datacenter Settings" PageViewID="PageViewDatacenterInformation" ApplyStyleSheetSkin="True" 
                ID="TabDatacenterInfo" />
            <telerik:RadTab runat="server" Text="Custom Fields" PageViewID="PageViewDatacenterCustomFields" ApplyStyleSheetSkin="True" 
                ID="TabDatacenterCustomFields" />
            <telerik:RadTab runat="server" Text="Remote DB Connection" PageViewID="PageViewRemoteDbConnection" ApplyStyleSheetSkin="True" 
                ID="TabRemoteDbInfo" />
        </Tabs>
    </telerik:RadTabStrip>
    <yaf:TabToolBar ID="TabToolBar1" runat="server" />
</div>
<div style="display:block;">
<telerik:RadMultiPage ID="RadMultiPageDatacenterDetails" runat="server" SkinID="RadMultiPage" SelectedIndex="0" ApplyStyleSheetSkin="True">
        <telerik:RadPageView ID="PageViewDatacenterInformation" runat="server" SkinID="RadPageView" Selected="True" ApplyStyleSheetSkin="True">
            <table class="TCAdmin_Tab">
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelName" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Name:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxName" skinid="TextBox" applystylesheetskin="True" runat="server" ToolTip="The datacenter's name." />
                        <div class="Validator"><sdk:RequiredFieldValidator ID="RequiredFieldValidatorName" ApplyStyleSheetSkin="True" runat="server" Display="Dynamic" ControlToValidate="TextBoxName" 
                            ValidationGroup="Datacenter" ErrorMessage="The datacenter's name is required." SetFocusOnError="True" /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelLocation" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Location:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxLocation" skinid="TextBox" applystylesheetskin="True" runat="server" ToolTip="The datacenter's location." />
                        <div class="Validator"><sdk:RequiredFieldValidator ID="RequiredFieldValidatorLocation" ApplyStyleSheetSkin="True" runat="server" Display="Dynamic" ControlToValidate="TextBoxLocation" 
                            ValidationGroup="Datacenter" ErrorMessage="The datacenter's location is required." SetFocusOnError="True" /></div>
                    </td>
                </tr>
                <yaf:RecordInformation ID="RecordInformation1" runat="server" />
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewDatacenterCustomFields" runat="server" SkinID="RadPageView" ApplyStyleSheetSkin="True">
            <table class="TCAdmin_Tab">
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField1" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 1:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField1" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField2" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 2:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField2" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField3" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 3:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField3" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField4" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 4:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField4" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField5" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 5:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField5" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField6" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 6:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField6" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField7" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 7:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField7" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField8" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 8:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField8" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField9" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 9:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField9" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField10" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 10:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField10" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField11" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 11:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField11" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField12" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 12:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField12" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField13" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 13:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField13" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField14" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 14:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField14" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelCustomField15" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Custom Field 15:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:textbox id="TextBoxCustomField15" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
        <telerik:RadPageView ID="PageViewRemoteDbConnection" runat="server" SkinID="RadPageView" ApplyStyleSheetSkin="True">
            <table class="TCAdmin_Tab">
                <tr>
                    <td class="FieldValue" colspan="2"><div class="RightInputButtonPanel2"><sdk:label ID="LabelRemoteDBHelp" runat="server" ApplyStyleSheetSkin="True" EnableViewState="False" HtmlEncode="False" Text="Use the datacenter's remote db settings if you have a MySQL Cluster (not master to slave replication).<br />Enabling this will override the default remote db connection." /></div></td>
                </tr>
                <tr>
                    <td class="FieldName">
                    </td>
                    <td class="FieldValue">
                        <sdk:CheckBox ID="CheckBoxRemoteDbEnable" SkinID="CheckBox" ApplyStyleSheetSkin="True" runat="server" Text="Enabled" ToolTip="Enable or disable remote database connections." />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelRemoteDbServer" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Server:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:TextBox ID="TextBoxRemoteDbServer" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelRemoteDbUser" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="User:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:TextBox ID="TextBoxRemoteDbUser" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelRemoteDbPassword" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Password:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:TextBox ID="TextBoxRemoteDbPassword" skinid="TextBox" TextMode="Password" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelRemoteDbDatabase" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Database:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:TextBox ID="TextBoxRemoteDbDatabase" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <sdk:Label ID="LabelRemoteDbAdditionalParamenters" SkinID="Label" ApplyStyleSheetSkin="True" runat="server" Text="Additional Parameters:" EnableViewState="False" />
                    </td>
                    <td class="FieldValue">
                        <sdk:TextBox ID="TextBoxRemoteDbAdditionalParameters" skinid="TextBox" applystylesheetskin="True" runat="server" />
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</sdk:Panel>
