Option Strict On
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Web.Profile
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
<CompilerGlobalScope()>
Public Class interface_geotracking_usercontrols_openlayers_ascx
    Inherits Global.Web.GeoTracking.OpenLayers

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GeoTracking/UserControls/OpenLayers.ascx"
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
    Private Function __BuildControlOpenLayersWrapper1() As Global.TCAdmin.GeoTracking.SDK.Web.UI.OpenLayersWrapper
        Dim wrapper As New Global.TCAdmin.GeoTracking.SDK.Web.UI.OpenLayersWrapper()
        OpenLayersWrapper1 = wrapper
        wrapper.ApplyStyleSheetSkin(Me.Page)
        wrapper.ID = "OpenLayersWrapper1"
        wrapper.Height = New Unit(300.0R, UnitType.Pixel)
        Return wrapper
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanel1() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Panel1 = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "Panel1"
        panel.IsHeaderContainer = True
        Dim wrapper As Global.TCAdmin.GeoTracking.SDK.Web.UI.OpenLayersWrapper
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "</div>" & vbCrLf & "    "))
        wrapper = __BuildControlOpenLayersWrapper1()
        parser.AddParsedSubObject(wrapper)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_geotracking_usercontrols_openlayers_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5424, 351, True))
        panel = __BuildControlPanel1()
        parser.AddParsedSubObject(panel)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
