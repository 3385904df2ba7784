' Builds the task log page on top of Web.TaskScheduler.TaskLog, placing a single TaskLog1 user
' control in the main region of Main.master. On first construction the five dependency paths are
' wrapped once into Shared fields. FrameworkInitialize then sets the page options and culture for
' each request and registers a template for ContentPlaceHolderMain. When the master instantiates
' that template, it creates the log control and assigns it to the inherited TaskLog1 field so the
' base class can use it.
Imports TCAdmin.SDK.Web
Imports Web.TaskScheduler

Namespace ASP
''' <summary>
''' IReadOnlySessionState provides read-only session access, so the request does not hold the
''' exclusive session lock.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_taskscheduler_tasklog_aspx
    Inherits Global.Web.TaskScheduler.TaskLog
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across all instances, so the array below is wrapped only once per application domain.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Wrapped list attached to each request's page in FrameworkInitialize.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/TaskLog.aspx"
        If Not interface_taskscheduler_tasklog_aspx.__initialized Then
            ' The bound of 4 gives five slots, indices 0 through 4, one for each path.
            Dim dependencies() As String = New String(4) {}
            dependencies(0) = "~/Interface/TaskScheduler/TaskLog.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(4) = "~/Interface/TaskScheduler/UserControls/TaskLog.ascx"
            interface_taskscheduler_tasklog_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_taskscheduler_tasklog_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30000000 is roughly 347 days, and each instance resets
        ' it.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' When this is False, methods such as Page_Load are not hooked up by name, so the base class
    ''' must attach its handlers.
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

    ''' <summary>
    ''' The control is stored in TaskLog1 before it is initialised against this page. Its ID is set
    ''' afterwards, and postback and view state data are matched to it by that ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTaskLog1() As interface_taskscheduler_usercontrols_tasklog_ascx
        Dim ctrl As interface_taskscheduler_usercontrols_tasklog_ascx = New interface_taskscheduler_usercontrols_tasklog_ascx()
        Me.TaskLog1 = CType(ctrl, Global.Web.TaskScheduler.TaskLog1)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TaskLog1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim log As interface_taskscheduler_usercontrols_tasklog_ascx
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The order of the three calls fixes the render order: indentation, then the log control,
        ' then a line break.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        log = Me.__BuildControlTaskLog1()
        parser.AddParsedSubObject(log)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_tasklog_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).ModuleId = "ffba656d-8c3e-44f1-9e6f-a9e2d4531a0f"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 6
        ' Encrypts view state on every response, not only when a control requests it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The template is built only when the master creates ContentPlaceHolderMain, and a
        ' placeholder with that ID must exist in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    ''' <summary>
    ''' The control tree is built right after the base initialisation so the master page and culture
    ''' are set before the page events run; the shared dependencies are added last.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_taskscheduler_tasklog_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' This value is used when view state is validated for this page type.
        Return -545602906
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
