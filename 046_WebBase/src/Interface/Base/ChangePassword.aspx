<%@ Page language="vb" AutoEventWireup="false" masterpagefile="~/App_Themes_Code/Default/Main.master" Inherits="Web.Base.ChangePassword" Title="" PageId="56" ViewStateEncryptionMode="Always" EnableEventValidation="false" EnableViewStateMac="true"  ValidateRequest="false" EnableViewState="true" MaintainScrollPositionOnPostback="true"  %>
<%@ Register Src="UserControls/ChangePassword.ascx" TagName="ChangePassword" TagPrefix="uc1"  %>

<asp:Content ContentPlaceHolderID="ContentPlaceHolderMain" ID="Content" runat="server">
    <uc1:changepassword ID="ChangePassword1" runat="server" />
</asp:Content>
