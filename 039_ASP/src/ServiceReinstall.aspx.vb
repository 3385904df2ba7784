' Sets up the service reinstall page on top of its base page type, hosting one reinstall user
' control inside the main master page. The first construction of the class reads the string
' resource and wraps a six-file dependency list, and later instances reuse both through shared
' fields. FrameworkInitialize runs per instance in a fixed order: base setup, resource pointer,
' control tree, then dependency registration. The tree places the reinstall control in the master
' page's main placeholder, and request handling is passed straight to the base page.
Imports System.Web
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_servicereinstall_aspx
    Inherits Global.Web.GameHosting.ServiceReinstall
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Class-level guard; it stays True for the life of the class once the first constructor has
    ''' run the setup block.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceReinstall.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Six entries: this page, the master page, the session, date and time and toolbar
            ' controls, and the reinstall control.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/GameHosting/ServiceReinstall.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/ServiceReinstall.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Seconds, not milliseconds: 30000000 allows a request about 347 days.
        Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Automatic event wiring is off, so the base type's handlers must be attached explicitly to
    ''' run.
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
    Private Function __BuildControlServiceReinstall1() As interface_gamehosting_usercontrols_servicereinstall_ascx
        Dim userControl As interface_gamehosting_usercontrols_servicereinstall_ascx = New interface_gamehosting_usercontrols_servicereinstall_ascx()
        ' The control is placed in the base page's field before initialization, so the base page
        ' and the placeholder share one instance.
        Me.ServiceReinstall1 = userControl
        ' Binding to the hosting page comes first, then the ID, then the caller adds the control
        ' to the container.
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ServiceReinstall1"
        Return userControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim userControl As interface_gamehosting_usercontrols_servicereinstall_ascx
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' The literals only shape whitespace in the rendered markup; the control renders between
        ' them.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlServiceReinstall1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicereinstall_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' The base page type's PageId is set to 39 for this page.
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 39
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' ContentPlaceHolderMain has to exist in Main.master, or the content cannot be placed at
        ' run time.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The shared resource read in the constructor is attached before the tree is built.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 2020999844
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
