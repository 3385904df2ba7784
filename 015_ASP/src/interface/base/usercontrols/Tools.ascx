<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.Tools1" Debug="true" %>
<%@ Import Namespace="System.Data" %>
<tcadmin:Panel runat="server" SkinID="Panel" ID="PanelContainer" IsHeaderContainer="true">
<div>
    <telerik:RadTabStrip SkinID="RadTabStrip" runat="server" ID="RadTabStripTools" MultiPageID="RadMultiPageTools" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab runat="server" Text="Game Tools" PageViewID="PageViewTools" ID="TabTools" Visible="false" />
        </Tabs>
    </telerik:RadTabStrip>
    <base:TabToolBar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
    <telerik:RadMultiPage SkinID="RadMultiPage" runat="server" ID="RadMultiPageTools" SelectedIndex="0">
        <telerik:RadPageView SkinID="RadPageView" ID="PageViewTools" runat="server" Selected="true">
            <tcadmin:Panel runat="server" ID="PanelToolsContainer">
                <table width="100%" cellspacing="0" cellpadding="0">
                    <tr>
                        <td class="FieldName">
                            <tcadmin:Label SkinID="Label" runat="server" ID="LabelTool" Text="Tool:" EnableViewState="false" />
                        </td>
                        <td class="FieldValue">
                            <tcadmin:DropDownList SkinID="DropDownList" runat="server" ID="DropDownListTool" AutoPostBack="true">
                                <asp:ListItem Text="Convert SQLite Database to MySQL" Value="1" />
                            </tcadmin:DropDownList>
                        </td>
                    </tr>
                    <tr>
                        <td class="TCAdmin_VerticalSpacer" colspan="2">
                        </td>
                    </tr>
    <tcadmin:PlaceHolder runat="server" ID="PlaceHolder1">
                    <tr>
                        <td class="FieldName">
                            <tcadmin:Label SkinID="Label" runat="server" ID="LabelMySqlServer" Text="MySQL Server:" EnableViewState="false" />
                        </td>
                        <td class="FieldValue">
                            <tcadmin:TextBox SkinID="TextBox" runat="server" Text="localhost" ID="TextBoxMySqlServer" ToolTip="The IP or hostname of the MySQL server." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <tcadmin:Label SkinID="Label" runat="server" ID="LabelMySqlUser" Text="MySQL User:" EnableViewState="false" />
                        </td>
                        <td class="FieldValue">
                            <tcadmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxMySqlUser" ToolTip="The user used to connect to the database." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <tcadmin:Label SkinID="Label" runat="server" ID="LabelMySqlPassword" Text="MySQL Password:" EnableViewState="false" />
                        </td>
                        <td class="FieldValue">
                            <tcadmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxMySqlPassword" TextMode="Password" ToolTip="The password used to connect to the database." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <tcadmin:Label SkinID="Label" runat="server" ID="LabelMySqlDatabase" Text="Database Name:" EnableViewState="false" />
                        </td>
                        <td class="FieldValue">
                            <tcadmin:TextBox SkinID="TextBox" runat="server" ID="TextBoxMySqlDatabase" ToolTip="The name of the database." />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                        </td>
                        <td class="FieldValue">
                            <tcadmin:CheckBox SkinID="CheckBox" runat="server" Checked="true" ID="CheckBoxLoadStats" Text="Load statistical data" ToolTip="Specify if you want to load statistical data. This will increase the time it takes to complete the conversion." />
                        </td>
                    </tr>
                    <tr>
                        <td colspan="2" align="center">
                            <tcadmin:Label runat="server" ID="LabelInformation" CssClass="LabelOff" Text="After the process completes you will be redirected to the configuration utility." EnableViewState="false" />
                        </td>
                    </tr>
                    <tr>
                        <td colspan="2" align="center">
                            <tcadmin:Label runat="server" ID="Label1" CssClass="LabelOff" Text="Configure TCAdmin to use the MySQL database and restart." EnableViewState="false" />
                        </td>
                    </tr>
    </tcadmin:PlaceHolder>
                    <tr>
                        <td class="TCAdmin_VerticalSpacer" colspan="2">
                        </td>
                    </tr>
                </table>
            </tcadmin:Panel>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</tcadmin:Panel>
