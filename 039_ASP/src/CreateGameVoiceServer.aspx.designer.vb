Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_creategamevoiceserver_aspx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer
    Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameVoiceServer.aspx"
        If Not interface_gamehosting_creategamevoiceserver_aspx.__initialized Then
            Dim dependencies() As String = New String(16) {}
            dependencies(0) = "~/App_Themes_Code/Default/Main.master"
            dependencies(1) = "~/Interface/GameHosting/UserControls/GameServerSettings/DefaultValues.ascx"
            dependencies(2) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(4) = "~/Interface/GameHosting/UserControls/GameServerSettings/ConfigEditor.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/ObjectSelection/TeamSpeakServer.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx"
            dependencies(7) = "~/Interface/GameHosting/UserControls/CreateGameVoiceServer.ascx"
            dependencies(8) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
            dependencies(9) = "~/Interface/GameHosting/CreateGameVoiceServer.aspx"
            dependencies(10) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
            dependencies(11) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(12) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(13) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(14) = "~/Interface/Base/UserControls/UserDetails.ascx"
            dependencies(15) = "~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx"
            dependencies(16) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            interface_gamehosting_creategamevoiceserver_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_gamehosting_creategamevoiceserver_aspx.__initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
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
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCreateGameVoiceServer1() As Global.ASP.interface_gamehosting_usercontrols_creategamevoiceserver_ascx
        Dim __ctrl As Global.ASP.interface_gamehosting_usercontrols_creategamevoiceserver_ascx = New Global.ASP.interface_gamehosting_usercontrols_creategamevoiceserver_ascx()
        Me.CreateGameVoiceServer1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "CreateGameVoiceServer1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim childControl As Global.ASP.interface_gamehosting_usercontrols_creategamevoiceserver_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        childControl = Me.__BuildControlCreateGameVoiceServer1()
        __parser.AddParsedSubObject(childControl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategamevoiceserver_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 11
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_gamehosting_creategamevoiceserver_aspx.__fileDependencies)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -733106467
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
