<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GeoTracking.Map" %>

<telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
<script type="text/javascript">
    var map;
    var markers;
    var mapLayer;

    function initializeMap() {
        loadMap();
        $find("<%= TrackingManager1.ClientID %>").setVisibleMarkers();

        var osmLayer = new OpenLayers.Layer.OSM("OpenStreetMap", "<%=Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=osm&render=mapnik&z=${z}&x=${x}&y=${y}")%>");
        var osmaLayer = new OpenLayers.Layer.OSM("OpenStreetMap Aerial", "<%=Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=osm&render=osma&z=${z}&x=${x}&y=${y}")%>");
        var gmapMapLayer = new OpenLayers.Layer.OSM("Google Maps", "<%=Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=gmaps&layer=LAYER_MAP&z=${z}&x=${x}&y=${y}")%>", { transitionEffect: "resize", numZoomLevels: 20, sphericalMercator: true, wrapDateLine: true });
        var gmapSatLayer = new OpenLayers.Layer.OSM("Google Maps Aerial", "<%=Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=gmaps&layer=LAYER_SATELLITE&z=${z}&x=${x}&y=${y}")%>", { transitionEffect: "resize", numZoomLevels: 20, sphericalMercator: true, wrapDateLine: true });
        var gmapHybridLayer = new OpenLayers.Layer.OSM("Google Maps Hybrid", "<%=Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=gmaps&layer=LAYER_HYBRID&z=${z}&x=${x}&y=${y}")%>", { transitionEffect: "resize", numZoomLevels: 20, sphericalMercator: true, wrapDateLine: true });

        <% If IsPostBack Then%>
            var lon=parseFloat(<%=HttpUtility.JavaScriptStringEncode(Request.Form(ClientID & "_Lon"), True)%>);
            var lat=parseFloat(<%=HttpUtility.JavaScriptStringEncode(Request.Form(ClientID & "_Lat"), True)%>);
            var zoom=parseFloat(<%=HttpUtility.JavaScriptStringEncode(Request.Form(ClientID & "_Zoom"), True)%>);
            var lonlat = new OpenLayers.LonLat(lon, lat);

        <% Else%>
            var lon=-89.19062;
            var lat=13.6987;
            var lonlat = new OpenLayers.LonLat(lon, lat).transform(new OpenLayers.Projection("EPSG:4326"), new OpenLayers.Projection("EPSG:900913"));
            var zoom=13;
        <% End If%>
        if (!map.getCenter()) {
            map.setCenter(lonlat, zoom);
        }
    }

    function saveMapCoordinates(){
        center=map.getCenter();
        $get("<%=ClientID & "_Lon"%>").value=center.lon;
        $get("<%=ClientID & "_Lat"%>").value=center.lat;
        $get("<%=ClientID & "_Zoom"%>").value=map.getZoom();
    }
    </script>
</telerik:RadScriptBlock>
<tc2ui:TrackingManager ID="TrackingManager1" runat="server" />
<div style="width: 100%; height: 100%;" id="map">
</div>
