<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.GameHosting.GameLinkDetails" %>
<%@ Register Src="~/Interface/Base/UserControls/TabToolbar.ascx" TagPrefix="TCAdmin" TagName="TabToolbar" %>
<%@ Register Src="~/Interface/Base/UserControls/ObjectSelection/Variables.ascx" TagPrefix="TCAdmin" TagName="Variables" %>

<asp:Panel runat="server" ID="PanelContainer" SkinID="Panel" IsHeaderContainer="true">
<div>
        <TCAdmin:TabToolbar ID="TabToolBar1" runat="server"/>
</div>
<div style="display:block;">
    <asp:Panel ID="PanelGeneralContainer" runat="server">
        <table class="TCAdmin_Panel" cellspacing="0" width="100%">
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelName" runat="server" skinid="Label" enableviewstate="false" text="Name:"/>
                </td>
                <td class="FieldValue">
                    <TCAdmin:TextBox ID="TextBoxName" runat="server" skinid="TextBox" MaxLength="255" 
                        ToolTip="The name of your custom link." />
                    <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorTextBox" Display="Dynamic" ControlToValidate="TextBoxName" ValidationGroup="Link" ErrorMessage="The link's name is required." SetFocusOnError="true"/></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelDescription" runat="server" skinid="Label" enableviewstate="false" text="Description:"/>
                </td>
                <td class="FieldValue">
                    <TCAdmin:TextBox ID="TextBoxDescription" runat="server" skinid="TextBox" MaxLength="255" DefaultFocus="true" 
                        ToolTip="The tooltip shown when the user places the mouse pointer over the link." />
                    <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorDescription" Display="Dynamic" ControlToValidate="TextBoxDescription" ValidationGroup="Link" ErrorMessage="The link's description is required." SetFocusOnError="true"/></div>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelTemplateVariables" runat="server" skinid="Label" enableviewstate="false" text="Variables:"/>
                </td>
                <td class="FieldValue" style="width: 100%">
                    <TCAdmin:Variables ID="Variables1" runat="server" ToolTip="The variables available for this URL." />
                    <TCAdmin:HyperLink ID="HyperLinkInsertTemplate" runat="server" SkinID="HyperLinkCommand">[ Insert ]</TCAdmin:HyperLink>
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelUrl" runat="server" skinid="Label" text="Url:" enableviewstate="false" />
                </td>
                <td class="FieldValue">
                    <TCAdmin:TextBox ID="TextBoxUrl" runat="server" skinid="TextBox" MaxLength="1024" 
                        ToolTip="This link's url." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcadmin:Label ID="LabelImageUrl" runat="server" skinid="Label" enableviewstate="false" text="Icon URL:"/>
                </td>
                <td class="FieldValue">
                    <TCAdmin:TextBox ID="TextBoxImageUrl" runat="server" skinid="TextBox" MaxLength="1024" 
                        ToolTip="The url to the icon's image. The image's size should be 64x64 pixels. If the url is not specified the default icon will be used." />
                    <div class="Validator"><tcadmin:RegularExpressionValidator ID="RegularExpressionValidatorIconUrl" runat="server" ControlToValidate="TextBoxImageUrl" Display="Dynamic" ValidationExpression="(http:\/\/|https:\/\/|\/|~\/)(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?" ValidationGroup="Link" ErrorMessage="The icon url is not valid."/></div></td>
            </tr>
            <tr>
                <td class="FieldName">                        
                </td>
                <td class="FieldValue">
                    <TCAdmin:CheckBox ID="CheckBoxNewWindow" runat="server" SkinID="CheckBox" Text="Open in a new window"
                        ToolTip="Check if the link should open in a new window." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">                        
                </td>
                <td class="FieldValue">
                    <TCAdmin:CheckBox ID="CheckBoxIframe" runat="server" SkinID="CheckBox" Text="Open in iframe"
                        ToolTip="Check if you want to open the link inside an iframe." />
                </td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
        </table>
    </asp:Panel>
</div>
</asp:Panel>
