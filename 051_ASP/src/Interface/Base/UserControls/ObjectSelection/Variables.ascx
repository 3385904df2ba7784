<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.Variables" %>
<%--2.0.3--%>
<TCAdmin:DropDownList id="DropDownList1" runat="server" skinid="DropDownList"></TCAdmin:DropDownList>
