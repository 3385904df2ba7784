<%@ Page Title="" Language="VB" MasterPageFile="~/App_Themes_Code/Default/Main.master" AutoEventWireup="false" Inherits="Web.TaskScheduler.TaskManager" ViewStateEncryptionMode="Always" MaintainScrollPositionOnPostBack="True" ModuleId="ffba656d-8c3e-44f1-9e6f-a9e2d4531a0f" PageId="2" %>
<%@ Register src="UserControls/TaskManager.ascx" tagname="TaskManager" tagprefix="uc1" %>

<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderMain" runat="server">
    <uc1:TaskManager ID="TaskManager1" runat="server" />
</asp:Content>
