' Sets up the service move page, whose base type is named ServiceMove1, hosting one move user
' control inside the main master page. It depends on eight files, including selection controls for
' drop-down lists, date and time, and servers, which are listed once in a shared field on first
' construction. Each instance's FrameworkInitialize runs the base setup, attaches the shared
' string resource, builds the control tree and registers that dependency list. The control tree
' places the move control in the master page's main placeholder, and ProcessRequest passes the
' request to the base page.
Imports System.Web
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_servicemove_aspx
    Inherits Global.Web.GameHosting.ServiceMove1
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared flag guarding the one-time setup; instances created after it is True reuse the
    ''' resource and dependency list already stored.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceMove.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Dim with upper bound 7 makes eight slots, and all eight are filled before the list
            ' is wrapped.
            Dim dependencies(7) As String
            dependencies(0) = "~/Interface/GameHosting/ServiceMove.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(7) = "~/Interface/GameHosting/UserControls/ServiceMove.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Server.ScriptTimeout is measured in seconds, so this allows about 347 days per request.
        Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False turns off name-based event wiring, so the base page must subscribe its own handlers.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceMove1() As interface_gamehosting_usercontrols_servicemove_ascx
        Dim userControl As interface_gamehosting_usercontrols_servicemove_ascx = New interface_gamehosting_usercontrols_servicemove_ascx()
        ' The base page reaches the control through this field, which is filled before
        ' InitializeAsUserControl is called.
        Me.ServiceMove1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ServiceMove1"
        Return userControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim userControl As interface_gamehosting_usercontrols_servicemove_ascx
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' Render order follows the add order: indent literal, the move control, closing line
        ' break.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlServiceMove1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicemove_aspx)
        __ctrl.Title = ""
        ' Setting the master page here, before PreInit has finished, is the only point at which
        ' ASP.NET allows it.
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 40
        ' View state for this page is always encrypted, regardless of what its controls request.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The builder is stored now and invoked later, when the master page instantiates
        ' ContentPlaceHolderMain.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Registers the dependency object built once in the constructor on this instance.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1056537684
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
