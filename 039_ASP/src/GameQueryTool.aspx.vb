' Sets up the game query tool page on top of its base page type: its virtual path, the files it
' depends on, its master page and one status control switched into query tool mode. The
' constructor fills the shared string resource and dependency list the first time the class is
' built. FrameworkInitialize then runs on each instance, builds the control tree and registers
' those dependencies. The tree places the status control inside the master page's main placeholder
' between two line-break literals, and the request itself is handled by the base page.
Imports System.Web
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_gamequerytool_aspx
    Inherits Global.Web.GameHosting.GameQueryTool
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by every instance of the class; the first constructor that finds it False fills the
    ''' two shared fields below, and later instances reuse them.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameQueryTool.aspx"
        ' Once __initialized is True, later constructions skip reading the resource and building
        ' the six-entry list (indices 0 to 5).
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/GameHosting/GameQueryTool.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/ServiceQueryStatus.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30000000 lets a request run for about 347 days (30000000
        ' / 86400) before the server ends it.
        Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False means handlers such as Page_Load are not bound by method name, so the base page has to
    ''' attach its handlers itself.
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
    Private Function __BuildControlServiceQueryStatus1() As interface_gamehosting_usercontrols_servicequerystatus_ascx
        Dim userControl As interface_gamehosting_usercontrols_servicequerystatus_ascx = New interface_gamehosting_usercontrols_servicequerystatus_ascx()
        ' The control is stored in the base page's field before it is initialized, so base-class
        ' code can reach it through that field.
        Me.ServiceQueryStatus1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ServiceQueryStatus1"
        ' The standalone status page in this document leaves this property unset; setting it True
        ' here is what sets this page's use of the control apart.
        CType(userControl, Global.Web.GameHosting.ServiceQueryStatus1).QueryToolMode = True
        Return userControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim userControl As interface_gamehosting_usercontrols_servicequerystatus_ascx
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' Sub-objects render in the order they are added: line break and indent, then the control,
        ' then a closing line break.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlServiceQueryStatus1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamequerytool_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 38
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The name must match a placeholder ID in Main.master, and the builder method runs only
        ' when the master page creates that placeholder.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Points this instance at the resource read once in the constructor, before any part of
        ' the tree is built.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1697730776
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
