<%@ Page language="vb" AutoEventWireup="false" Inherits="Web.Base.ServerIps" Title="" PageId="21" ViewStateEncryptionMode="Always" EnableEventValidation="false" EnableViewStateMac="true"  ValidateRequest="false" EnableViewState="true" MaintainScrollPositionOnPostback="true" MasterPageFile="~/App_Themes_Code/Default/Main.master"%>
<%@ Import namespace="TCAdmin.Interface.Common.Enums"%>
<%@ Import Namespace="TCAdmin.SDK.Login" %>
<%@ Register TagPrefix="uc3" TagName="ServerIps" Src="UserControls/ServerIps.ascx"  %>

<asp:Content ID="Content7" runat="server" ContentPlaceHolderID="ContentPlaceHolderMain">
    <uc3:ServerIps ID="ServerIps1" runat="server" />
    
</asp:Content>
