<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GeoTracking.OpenLayers" %>
<div>
  </div>
    <tc:Panel ID="Panel1" runat="server" SkinID="Panel" IsHeaderContainer="true">
<div>
</div>
    <tc:OpenLayersWrapper runat="server" ID="OpenLayersWrapper1" Height="300"></tc:OpenLayersWrapper>
</tc:Panel>
