' Builds the page for creating a recurring task on top of Web.TaskScheduler.CreateRecurringTask,
' placing one recurring-task details control inside the main content area of Main.master. The
' constructor sets the virtual path and, for the first instance only, wraps a shared list of the
' nine files the page depends on. FrameworkInitialize then builds the control tree and attaches
' that shared list on every request. The control tree applies the page settings and culture and
' registers a content template. That template creates the details control and stores it in
' RecurringTasksDetails1 only when the master lays out ContentPlaceHolderMain.
Imports TCAdmin.SDK.Web
Imports Web.TaskScheduler

Namespace ASP
''' <summary>
''' IReadOnlySessionState lets the page read session state without the exclusive session lock that
''' writable handlers take.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_taskscheduler_createrecurringtask_aspx
    Inherits Global.Web.TaskScheduler.CreateRecurringTask
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Because this flag is Shared, it covers every instance in the application domain, so only the
    ''' first constructor builds the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the wrapped dependency list that every instance reuses and passes to
    ''' AddWrappedFileDependencies in FrameworkInitialize.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/CreateRecurringTask.aspx"
        If Not interface_taskscheduler_createrecurringtask_aspx.__initialized Then
            ' New String(8) allocates indices 0 through 8, which is nine slots, so adding a path
            ' means raising the bound as well.
            Dim dependencies() As String = New String(8) {}
            dependencies(0) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(1) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(2) = "~/App_Themes_Code/Default/Main.master"
            dependencies(3) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(6) = "~/Interface/TaskScheduler/UserControls/RecurringTaskDetails.ascx"
            dependencies(7) = "~/Interface/TaskScheduler/UserControls/Trigger.ascx"
            dependencies(8) = "~/Interface/TaskScheduler/CreateRecurringTask.aspx"
            interface_taskscheduler_createrecurringtask_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_taskscheduler_createrecurringtask_aspx.__initialized = True
        End If
        ' ScriptTimeout is measured in seconds, so 30000000 is roughly 347 days, and each new page
        ' instance sets it again.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off the by-name wiring of handlers such as Page_Load, so the base
    ''' class has to attach its own handlers.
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
    ''' Assigns the inherited RecurringTasksDetails1 field before the control is initialised against
    ''' this page, so base-class code can reach it. The ID is set last, and postback and view state
    ''' data are matched to the control by that ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRecurringTasksDetails1() As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx
        Dim ctrl As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx = New interface_taskscheduler_usercontrols_recurringtaskdetails_ascx()
        Me.RecurringTasksDetails1 = CType(ctrl, Global.Web.TaskScheduler.RecurringTaskDetails)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RecurringTasksDetails1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim details As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    "))
        details = Me.__BuildControlRecurringTasksDetails1()
        parser.AddParsedSubObject(details)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_createrecurringtask_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).ModuleId = "ffba656d-8c3e-44f1-9e6f-a9e2d4531a0f"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 4
        ' Always encrypts view state even when no control asks for encryption.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The delegate runs only when the master instantiates ContentPlaceHolderMain, so a
        ' placeholder with exactly that ID must exist in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    ''' <summary>
    ''' Calls the base setup first and then builds the tree, which puts the master page file and
    ''' culture in place before the lifecycle begins; the shared dependencies are attached last.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_taskscheduler_createrecurringtask_aspx.__fileDependencies)
    End Sub

    ''' <summary>
    ''' This value takes part in view state validation, and the edit page class returns the same
    ''' number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 519981576
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
