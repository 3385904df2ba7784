<%@ Page Language="VB" AutoEventWireup="false" MasterPageFile="~/App_Themes_Code/Default/Main.master" Inherits="Web.Base.EditSubUser" Title="" PageId="63" ViewStateEncryptionMode="Always" MaintainScrollPositionOnPostBack="true" ValidateRequest="false" %>
<%@ Register Src="~/Interface/Base/UserControls/UserDetails.ascx" TagName="UserDetails" TagPrefix="uc1" %>

<asp:Content ContentPlaceHolderID="ContentPlaceHolderMain" runat="server">
    <uc1:UserDetails ID="UserDetails1" runat="server" SubUserMode="true" />
</asp:Content>
