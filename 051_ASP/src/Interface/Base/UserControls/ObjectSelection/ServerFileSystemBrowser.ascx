<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.ServerFileSystemBrowser" %>
<%@ Register Src="~/Interface/Base/UserControls/TabToolBar.ascx" TagName="TabToolBar" TagPrefix="cc1" %>
<telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
<script type="text/javascript">
function BeforeClientDoubleClickHandler(node)
{
    $get('<%=TabToolBar1.ButtonSave.ClientID%>').click();
    return false;
}

function BeforeClientClickHandler(node)
{
    if(node.Parent)
        $get('<%=HiddenFieldSelectedValue.ClientID%>').value=node.Value;
    else
        $get('<%=HiddenFieldSelectedValue.ClientID%>').value="";
}

GetRadWindow().get_contentFrame().scrolling = "no";
</script>
</telerik:RadScriptBlock>
<telerik:RadAjaxManagerProxy ID="RadAjaxManager1" runat="server">
</telerik:RadAjaxManagerProxy>
<TCAdmin:Panel ID="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer="true">
<div style="padding-bottom:5px;">
    <TCAdmin:HiddenField ID="HiddenFieldSelectedValue" runat="server" />
    <cc1:TabToolBar ID="TabToolBar1" MessageOnNewRow="true" runat="server" 
        DisableBottomBorder="False" DisableLeftBorder="True" 
        DisableRightBorder="True"></cc1:TabToolBar>
<% If Not DisableHiddenFiles() Then %><TCAdmin:CheckBox id="CheckBoxShowHidden" runat="server" SkinID="CheckBox" 
        AutoPostBack="True"/>
<% End If %>
</div>
<div style="display:block;">
    <telerik:RadTreeView ID="t" runat="server" 
                SkinID="RadTreeView" BeforeClientDoubleClick="BeforeClientDoubleClickHandler"
                BeforeClientClick="BeforeClientClickHandler"></telerik:RadTreeView>
</div>
</TCAdmin:Panel>
