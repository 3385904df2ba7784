' Builds the recurring tasks listing page over Web.TaskScheduler.RecurringTasks, hosting one
' RecurringTasks1 user control inside Main.master. The first instance wraps the six dependency
' paths into Shared state. FrameworkInitialize then applies the page options and culture on every
' request and registers a template for ContentPlaceHolderMain. When the master instantiates that
' template, it creates the list control and stores it in the inherited RecurringTasks1 field,
' which the base class relies on.
Imports TCAdmin.SDK.Web
Imports Web.TaskScheduler

Namespace ASP
''' <summary>
''' Because IReadOnlySessionState is implemented, session state can be read but is served without
''' the exclusive write lock.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_taskscheduler_recurringtasks_aspx
    Inherits Global.Web.TaskScheduler.RecurringTasks
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' This flag is Shared across all instances, so only the first constructor fills and wraps the
    ''' dependency array.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' The wrapped list is reused unchanged by every request through AddWrappedFileDependencies.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/RecurringTasks.aspx"
        If Not interface_taskscheduler_recurringtasks_aspx.__initialized Then
            ' New String(5) holds six paths, at indices 0 through 5.
            Dim dependencies() As String = New String(5) {}
            dependencies(0) = "~/Interface/TaskScheduler/RecurringTasks.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/TaskScheduler/UserControls/RecurringTasks.ascx"
            interface_taskscheduler_recurringtasks_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_taskscheduler_recurringtasks_aspx.__initialized = True
        End If
        ' The value is in seconds, so 30000000 is about 347 days, and every instance sets it
        ' again.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False means no handler is bound to a page event by its method name, so the base class must
    ''' wire its handlers explicitly.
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
    ''' The new control is cast to Web.TaskScheduler.RecurringTasks1 and stored in the inherited
    ''' field before initialisation. Its ID, set afterwards, is what postback and view state data
    ''' are keyed on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRecurringTasks1() As interface_taskscheduler_usercontrols_recurringtasks_ascx
        Dim ctrl As interface_taskscheduler_usercontrols_recurringtasks_ascx = New interface_taskscheduler_usercontrols_recurringtasks_ascx()
        Me.RecurringTasks1 = CType(ctrl, Global.Web.TaskScheduler.RecurringTasks1)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RecurringTasks1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim tasks As interface_taskscheduler_usercontrols_recurringtasks_ascx
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The literals only add whitespace around the control, and the calls put the control
        ' between the two literals in render order.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    "))
        tasks = Me.__BuildControlRecurringTasks1()
        parser.AddParsedSubObject(tasks)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_recurringtasks_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).ModuleId = "ffba656d-8c3e-44f1-9e6f-a9e2d4531a0f"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 3
        ' Always encrypts view state, whatever the individual controls request.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The delegate runs later, when the master page creates ContentPlaceHolderMain, so that
        ' placeholder ID must exist in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    ''' <summary>
    ''' Runs the base setup, then builds the tree so the master page and culture are fixed before
    ''' the lifecycle starts, and then adds the shared dependencies.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_taskscheduler_recurringtasks_aspx.__fileDependencies)
    End Sub

    ''' <summary>
    ''' This number is used in view state validation to tell this page type apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1479660051
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
