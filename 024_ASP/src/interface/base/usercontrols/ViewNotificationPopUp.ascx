<%@ Assembly Name="Web.Base" %>
<%@ Control Language="vb" AutoEventWireup="false" CodeBehind="ViewNotificationPopUp.ascx.vb" Inherits="Web.Base.ViewNotificationPopUp1" %>
<%@ Register Assembly="TCAdmin.SDK.Web" Namespace="TCAdmin.SDK.Web.UI" TagPrefix="tcaweb" %>
<div style="display:block;padding:10px">
    <tcaweb:PlaceHolder ID="PlaceHolderMessage" runat="server" />
</div>
