Option Strict On
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Web.Profile
Imports System.Web.UI

Namespace ASP
<CompilerGlobalScope()>
Public Class interface_geotracking_usercontrols_map_ascx
    Inherits Global.Web.GeoTracking.Map

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GeoTracking/UserControls/Map.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As DefaultProfile
        Get
            Return CType(Me.Context.Profile, DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As New Global.Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        scriptBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadScriptBlock1))
        Return scriptBlock
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    var map;" & vbCrLf & "    var markers;" & vbCrLf & "    var mapLayer;" & vbCrLf & vbCrLf & "    function initializeMap() {" & vbCrLf & "        loadMap();" & vbCrLf & "        $find(""")
        __w.Write(TrackingManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 0, 841, True)
        __w.Write(Me.Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=osm&render=mapnik&z=${z}&x=${x}&y=${y}"))
        Me.WriteUTF8ResourceString(__w, 841, 618, True)
        __w.Write(Me.Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=osm&render=osma&z=${z}&x=${x}&y=${y}"))
        Me.WriteUTF8ResourceString(__w, 1459, 599, True)
        __w.Write(Me.Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=gmaps&layer=LAYER_MAP&z=${z}&x=${x}&y=${y}"))
        Me.WriteUTF8ResourceString(__w, 2058, 846, True)
        __w.Write(Me.Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=gmaps&layer=LAYER_SATELLITE&z=${z}&x=${x}&y=${y}"))
        Me.WriteUTF8ResourceString(__w, 2904, 840, True)
        __w.Write(Me.Page.ResolveUrl("~/Interface/GeoTracking/XYZServer.ashx?type=gmaps&layer=LAYER_HYBRID&z=${z}&x=${x}&y=${y}"))
        Me.WriteUTF8ResourceString(__w, 3744, 997, True)
        If Me.IsPostBack Then
            __w.Write(vbCrLf & "            var lon=parseFloat(")
            __w.Write(Global.System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.Form(Me.ClientID & "_Lon"), True))
            __w.Write(");" & vbCrLf & "            var lat=parseFloat(")
            __w.Write(Global.System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.Form(Me.ClientID & "_Lat"), True))
            __w.Write(");" & vbCrLf & "            var zoom=parseFloat(")
            __w.Write(Global.System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.Form(Me.ClientID & "_Zoom"), True))
            __w.Write(");" & vbCrLf & "            var lonlat = new OpenLayers.LonLat(lon, lat);" & vbCrLf & vbCrLf & "        ")
        Else
            __w.Write(vbCrLf & "            var lon=-89.19062;" & vbCrLf & "            var lat=13.6987;" & vbCrLf & "            var lonlat = new OpenLayers.LonLat(lon, lat).transform(new OpenLayers.Projection(""EPSG:4326""), new OpenLayers.Projection(""EPSG:900913""));" & vbCrLf & "            var zoom=13;" & vbCrLf & "        ")
        End If
        __w.Write(vbCrLf & "        if (!map.getCenter()) {" & vbCrLf & "            map.setCenter(lonlat, zoom);" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function saveMapCoordinates(){" & vbCrLf & "        center=map.getCenter();" & vbCrLf & "        $get(""")
        __w.Write(Me.ClientID & "_Lon")
        __w.Write(""").value=center.lon;" & vbCrLf & "        $get(""")
        __w.Write(Me.ClientID & "_Lat")
        __w.Write(""").value=center.lat;" & vbCrLf & "        $get(""")
        __w.Write(Me.ClientID & "_Zoom")
        __w.Write(""").value=map.getZoom();" & vbCrLf & "    }" & vbCrLf & "    </script>" & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrackingManager1() As Global.TCAdmin.GeoTracking.SDK.Web.UI.TrackingManager
        Dim manager As New Global.TCAdmin.GeoTracking.SDK.Web.UI.TrackingManager()
        TrackingManager1 = manager
        manager.ApplyStyleSheetSkin(Me.Page)
        manager.ID = "TrackingManager1"
        Return manager
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_geotracking_usercontrols_map_ascx)
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim manager As Global.TCAdmin.GeoTracking.SDK.Web.UI.TrackingManager
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4741, 683, True))
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        manager = __BuildControlTrackingManager1()
        parser.AddParsedSubObject(manager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div style=""width: 100%; height: 100%;"" id=""map"">" & vbCrLf & "</div>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
