<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.HeaderFormItem" %>
