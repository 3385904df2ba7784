<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.ServiceAffinity" %>
<%--2.0.3--%>
