<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.Languages1" %>
<div style="width:100%;height:100%;position:relative;">
<Base:Grid ID="Grid1" runat="server" DataSourceClass="TCAdmin.SDK.Objects.Language"
    CanAddNew="true" OnRowClickUrl="~/Interface/Base/EditLanguage.aspx?langid={0}" AddNewUrl="~/Interface/Base/CreateLanguage.aspx" />
<Base:Panel ID="PanelImport" runat="server" CssClass="HiddenToolBarPopupPanel ToolBarPopupPanel">
    <table>
        <tr>
            <td class="FieldName">
                <Base:Label ID="LabelFile" runat="server" Text="File:" SkinID="Label" EnableViewState="false" />
            </td>
            <td class="FieldValue">
                <asp:FileUpload ID="FileUploadLanguage" runat="server" />
            </td>
        </tr>
        <tr>
            <td class="FieldName">
            </td>
            <td class="FieldValue">
                <Base:Checkbox ID="CheckBoxUpdateifExists" runat="server" SkinID="CheckBox" Text="Update if exists" />
            </td>
        </tr>
        <tr>
            <td colspan="2" class="TCAdmin_VerticalSpacer"></td>
        </tr>
        <tr>
            <td class="Centered" colspan="2">
                <Base:LinkButton ID="LinkButtonImport" runat="server" Text="[ Import ]" SkinID="LinkButton" /> <Base:HyperLink ID="HyperLinkCancel" runat="server" Text="[ Cancel ]" SkinID="HyperLinkCommand" NavigateUrl="javascript: void ShowImportDialog();" />
            </td>
        </tr>
        <tr>
            <td class="Centered TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </table>
</Base:Panel>
</div>
<script type="text/javascript">
    function ShowImportDialog() {
        TCAdmin.LayoutManager.fade('<%= PanelImport.ClientID %>');
    }
</script>
