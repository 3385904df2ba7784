<%@ Page Title="" Language="VB" MasterPageFile="~/App_Themes_Code/Default/Dialog.master" AutoEventWireup="false" Inherits="Web.GameHosting.GameImportDialog" PageId="35" IsDialog="true" ViewStateEncryptionMode="Always" MaintainScrollPositionOnPostBack="true" %>

<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderMain" runat="server">
    <telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server">  
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadioButtonImportV1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PanelImport" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RadioButtonImportV2">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PanelImport" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RadioButtonNewGame">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PanelImport" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RadioButtonUpdateGame">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PanelImport" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ButtonImport">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PanelImport" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManagerProxy>
    <tcss:Panel ID="PanelImport" runat="server" SkinID="Panel">
        <table class="FormTable">
            <tr>
                <td class="FieldName">
                    <tcss:Label ID="LabelImportVersion" runat="server" SkinID="Label" EnableViewState="false" Text="Version:" />
                </td>
                <td class="FieldValue">
                    <tcss:RadioButton ID="RadioButtonImportV2" runat="server" SkinID="RadioButton" GroupName="SaveVersion" Checked="True" 
                        AutoPostBack="True" Text="TCAdmin v2 Configuration" 
                        ToolTip="Import a TCAdmin v2 configuration." />
                    <tcss:RadioButton ID="RadioButtonImportV1" runat="server" SkinID="RadioButton" GroupName="SaveVersion" AutoPostBack="True" 
                        Text="TCAdmin v1 Configuration" ToolTip="Import a TCAdmin v1 configuration." />
                </td>
            </tr>
            <tr>
                <td class="FieldName">
                </td>
                <td class="FieldValue">
                    <tcss:RadioButton ID="RadioButtonNewGame" runat="server" SkinID="RadioButton" GroupName="SaveType" Checked="True" 
                        AutoPostBack="True" Text="Save as new game" ToolTip="A new game is created." />
                    <tcss:RadioButton ID="RadioButtonUpdateGame" runat="server" SkinID="RadioButton" GroupName="SaveType" AutoPostBack="True" 
                        Text="Overwrite existing game" 
                        ToolTip="The game's selected features are deleted and the new features is imported." />
                </td>
            </tr>
            <tr id="TRGameId" runat="server" visible="false">
                <td class="FieldName"><tcss:Label ID="LabelGameId" runat="server" SkinID="Label" EnableViewState="false" Text="Update Game:" /></td>
                <td class="FieldValue"><tcss:DropDownList ID="DropDownListUpdateGame" runat="server" SkinID="DropDownList" DataTextField="NameWithOperatingSystem" DataValueField="GameId"></tcss:DropDownList></td>
            </tr>
            <tr>
                <td class="FieldName">
                    <tcss:Label ID="LabelGameConfiguration" runat="server" SkinID="Label" EnableViewState="false" Text="File:" />
                </td>
                <td class="FieldValue">
                    <asp:FileUpload ID="FileUploadGameConfiguration" runat="server" />
                </td>
            </tr>
            <tr id="TRv2Features" runat="server">
                <td class="FieldName Top">
                    <tcss:Label ID="LabelImportFeatures" runat="server" SkinID="Label" EnableViewState="false" Text="Features:" />
                </td>
                <td class="FieldValue">
                    <tcss:PlaceHolder ID="PlaceHolderImportFeatures" runat="server" FlagColumns="3"></tcss:PlaceHolder>
                </td>
            </tr>
            <tr ID="TRv1Features" runat="server" visible="false">
                <td class="FieldName">                    
                </td>
                <td class="FieldValue">
                </td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2" align="center"><tcss:Button ID="ButtonImport" runat="server" Text="Import" /></td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2" align="center"><tcss:Message ID="Message1" runat="server" /></td>
            </tr>
        </table>
    </tcss:Panel>
</asp:Content>
