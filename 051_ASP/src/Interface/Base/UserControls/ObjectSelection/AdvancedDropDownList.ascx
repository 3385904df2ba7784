<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.AdvancedDropDownList" %>
<%--2.0.3--%>
<tcadmin:advanceddropdownlist id="AdvancedDropDownList1" runat="server" skinid="AdvancedDropDownList" HEIGHT="250px" MarkFirstMatch="True" ItemRequestTimeout="1000">
  <CollapseAnimation Type="OutQuint" Duration="200" />
  <ExpandAnimation Type="OutQuart" />
</tcadmin:advanceddropdownlist>
<div id="ValidationContainer" runat="server" visible="false" class="Validator">
    <TCAdmin:RequiredFieldValidator ID="RequiredFieldValidator1" ControlToValidate="AdvancedDropDownList1"
    Display="Dynamic" runat="server" SetFocusOnError="True" ErrorMessage="" ValidationGroup="123456" EnableClientScript="False"
    Enabled="false" Visible="false"></TCAdmin:RequiredFieldValidator>
</div>
