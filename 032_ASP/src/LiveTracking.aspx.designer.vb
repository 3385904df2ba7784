Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_geotracking_livetracking_aspx
    Inherits Global.Web.GeoTracking.LiveTracking
    Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GeoTracking/LiveTracking.aspx"
        If Not __initialized Then
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/GeoTracking/LiveTracking.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(4) = "~/Interface/GeoTracking/UserControls/OpenLayers.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLiveTracking1() As interface_geotracking_usercontrols_openlayers_ascx
        Dim openLayersControl As New interface_geotracking_usercontrols_openlayers_ascx()
        Me.LiveTracking1 = openLayersControl
        openLayersControl.InitializeAsUserControl(Me.Page)
        openLayersControl.ID = "LiveTracking1"
        Return openLayersControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim trackingControl As interface_geotracking_usercontrols_openlayers_ascx
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        trackingControl = Me.__BuildControlLiveTracking1()
        parser.AddParsedSubObject(trackingControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_geotracking_livetracking_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 1
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1480251953
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
