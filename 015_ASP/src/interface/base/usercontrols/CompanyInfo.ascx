<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.CompanyInfo1" %>
<TCAdmin:Panel SkinID="Panel" ID="PanelContainer" runat="server" IsHeaderContainer="True">
<div>
    <telerik:RadTabStrip SkinID="RadTabStrip" runat="server" MultiPageID="RadMultiPageCompanyInfo" ID="RadTabStripCompanyInfo" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab Text="Company Info" PageViewID="PageViewCompanyInfo" runat="server" visible="False" ID="TabCompanyInfo"/>
        </Tabs>
    </telerik:RadTabStrip>
    <TabToolBar:TabToolBar id="TabToolBar1" runat="server" />
</div>
<div style="display:block;">
<telerik:RadMultiPage SkinID="RadMultiPage" runat="server" ID="RadMultiPageCompanyInfo" SelectedIndex="0">
        <telerik:RadPageView SkinID="RadPageView" runat="server" id="PageViewCompanyInfo" Selected="True">
                <table cellspacing="0" cellpadding="0">
                    <tr>
                        <td class="FieldName">
                            <TCAdmin:Label SkinID="Label" runat="server" id="LabelCompanyName" Text="Company Name:" EnableViewState="False"></TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox SkinID="TextBox" runat="server" id="TextBoxCompanyName" MaxLength="255"></TCAdmin:TextBox>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label SkinID="Label" runat="server" id="LabelCompanyEmail" Text="Company Email:" EnableViewState="False"></TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox SkinID="TextBox" runat="server" id="TextBoxCompanyEmail" MaxLength="255"></TCAdmin:TextBox>
                        <div class="Validator"><TCAdmin:RegularExpressionValidator runat="server" id="RegularExpressionValidatorCompanyEmailValid" ErrorMessage="The company e-mail address is not valid." ValidationExpression="^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$" ControlToValidate="TextBoxCompanyEmail" ValidationGroup="CompanyInfo" Display="Dynamic" SetFocusOnError="true"></TCAdmin:RegularExpressionValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label SkinID="Label" runat="server" id="LabelCompanyUrl" Text="Company Website:" EnableViewState="False"></TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox SkinID="TextBox" runat="server" id="TextBoxCompanyUrl" MaxLength="255" ToolTip="Url to the company website."></TCAdmin:TextBox>
                        <div class="Validator"><TCAdmin:RegularExpressionValidator runat="server" id="RegularExpressionValidatorCompanyUrl" ControlToValidate="TextBoxCompanyUrl" Display="Dynamic" ValidationExpression="(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?" ValidationGroup="CompanyInfo" ErrorMessage="The company website url is not valid."></TCAdmin:RegularExpressionValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label SkinID="Label" runat="server" id="LabelCompanyLogo" Text="Company Logo:" EnableViewState="False"></TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox SkinID="TextBox" runat="server" id="TextBoxCompanyLogo" MaxLength="255" ToolTip="Url to the company logo."></TCAdmin:TextBox>
                        <div class="Validator"><TCAdmin:RegularExpressionValidator runat="server" id="RegularExpressionValidatorCompanyLogo" ControlToValidate="TextBoxCompanyLogo" Display="Dynamic" ValidationExpression="(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?" ValidationGroup="CompanyInfo" ErrorMessage="The url to the company logo is not valid."></TCAdmin:RegularExpressionValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label SkinID="Label" runat="server" id="LabelControlPanelUrl" Text="Control Panel Url:" EnableViewState="False"></TCAdmin:Label>
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox SkinID="TextBox" runat="server" id="TextBoxControlPanelUrl" MaxLength="255" ToolTip="Url to the control panel website."></TCAdmin:TextBox>
                        <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" id="RequiredFieldValidatorControlPanelUrl" Display="Dynamic" ControlToValidate="TextBoxControlPanelUrl" ValidationGroup="CompanyInfo" ErrorMessage="The control panel url is required." SetFocusOnError="true"></TCAdmin:RequiredFieldValidator>
                        <TCAdmin:RegularExpressionValidator runat="server" id="RegularExpressionValidatorControlPanelUrl" ControlToValidate="TextBoxControlPanelUrl" Display="Dynamic" ValidationExpression="(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?" ValidationGroup="CompanyInfo" ErrorMessage="The control panel url is not valid."></TCAdmin:RegularExpressionValidator></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName Top"><TCAdmin:Label SkinID="Label" runat="server" id="LabelSignature" Text="Email Signature:" EnableViewState="False"></TCAdmin:Label></td>
                    <td class="FieldValue">
            <telerik:RadPanelBar SkinID="RadPanelBar" runat="server" Height="315px" Width="600px" ExpandMode="FullExpandedItem" ID="RadPanelBarSignature">
                <Items>
                    <telerik:RadPanelItem BorderStyle="None" Text="HTML Format" Expanded="True">
                        <Items>
                            <telerik:RadPanelItem BorderStyle="None">
                                <ItemTemplate>
                                    <telerik:RadEditor runat="server" Width="100%" Height="250px" ContentAreaCssFile="~/Interface/Base/Styles/EditorContentArea.css" EnableResize="False" ID="RadEditorSignature">
                                        <Tools>
                                            <telerik:EditorToolGroup>
                                                <telerik:EditorTool Name="Bold" />
                                                <telerik:EditorTool Name="Italic" />
                                                <telerik:EditorTool Name="Underline" />
                                                <telerik:EditorTool Name="StrikeThrough" />
                                                <telerik:EditorSeparator />
                                                <telerik:EditorTool Name="JustifyLeft" />
                                                <telerik:EditorTool Name="JustifyCenter" />
                                                <telerik:EditorTool Name="JustifyRight" />
                                                <telerik:EditorTool Name="JustifyFull" />
                                                <telerik:EditorTool Name="JustifyNone" />
                                                <telerik:EditorSeparator />
                                                <telerik:EditorTool Name="Indent" />
                                                <telerik:EditorTool Name="Outdent" />
                                                <telerik:EditorTool Name="InsertOrderedList" />
                                                <telerik:EditorTool Name="InsertUnorderedList" />
                                                <telerik:EditorSeparator />
                                                <telerik:EditorTool Name="ForeColor" />
                                                <telerik:EditorTool Name="BackColor" />
                                            </telerik:EditorToolGroup>
                                            <telerik:EditorToolGroup>
                                                <telerik:EditorTool Name="Undo" />
                                                <telerik:EditorTool Name="Redo" />
                                            </telerik:EditorToolGroup>
                                            <telerik:EditorToolGroup>
                                                <telerik:EditorTool Name="FormatBlock" />
                                                <telerik:EditorTool Name="FontName" />
                                                <telerik:EditorTool Name="FontSize" />
                                            </telerik:EditorToolGroup>
                                            <telerik:EditorToolGroup>
                                                <telerik:EditorTool Name="InsertTable" />
                                                <telerik:EditorTool Name="InsertHorizontalRule" />
                                                <telerik:EditorTool Name="LinkManager" />
                                                <telerik:EditorTool Name="Unlink" />
                                                <telerik:EditorSeparator />
                                                <telerik:EditorTool Name="Cut" />
                                                <telerik:EditorTool Name="Copy" />
                                                <telerik:EditorTool Name="Paste" />
                                                <telerik:EditorTool Name="PasteFromWord" />
                                            </telerik:EditorToolGroup>
                                        </Tools>
                                    </telerik:RadEditor>
                                </ItemTemplate>
                            </telerik:RadPanelItem>
                        </Items>
                    </telerik:RadPanelItem>
                    <telerik:RadPanelItem BorderStyle="None" Text="Plain Text Format">
                        <Items>
                            <telerik:RadPanelItem BorderStyle="None">
                                <ItemTemplate>
                                    <TCAdmin:TextBox runat="server" id="TextBoxSignature" Width="500px" SkinID="TextArea" Height="250px" TextMode="MultiLine"></TCAdmin:TextBox>
                                </ItemTemplate>
                            </telerik:RadPanelItem>
                        </Items>
                    </telerik:RadPanelItem>
                </Items>
            </telerik:RadPanelBar>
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
</TCAdmin:Panel>
