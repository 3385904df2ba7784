' Builds the page for editing a recurring task on top of Web.TaskScheduler.EditRecurringTask,
' using the same master page and details control as the create page. The first constructed
' instance wraps the nine dependency paths into a Shared object, and every later instance reuses
' it. FrameworkInitialize sets the page options and culture, then registers a template for
' ContentPlaceHolderMain. When the master renders that template, it builds the details control and
' assigns it to the inherited RecurringTasksDetails1 field, which the base class then uses.
Imports TCAdmin.SDK.Web
Imports Web.TaskScheduler

Namespace ASP
''' <summary>
''' Implementing IReadOnlySessionState gives read-only session access, which avoids holding the
''' exclusive per-session lock for the whole request.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_taskscheduler_editrecurringtask_aspx
    Inherits Global.Web.TaskScheduler.EditRecurringTask
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' This flag is shared by all instances, so the dependency array below is built and wrapped
    ''' once per application domain.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Keeps the wrapped dependencies that FrameworkInitialize attaches to each request.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/EditRecurringTask.aspx"
        If Not interface_taskscheduler_editrecurringtask_aspx.__initialized Then
            ' Nine entries at indices 0 through 8; the bound of 8 must follow the number of paths.
            Dim dependencies() As String = New String(8) {}
            dependencies(0) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(1) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(2) = "~/App_Themes_Code/Default/Main.master"
            dependencies(3) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(6) = "~/Interface/TaskScheduler/UserControls/RecurringTaskDetails.ascx"
            dependencies(7) = "~/Interface/TaskScheduler/UserControls/Trigger.ascx"
            dependencies(8) = "~/Interface/TaskScheduler/EditRecurringTask.aspx"
            interface_taskscheduler_editrecurringtask_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_taskscheduler_editrecurringtask_aspx.__initialized = True
        End If
        ' The timeout is in seconds, so 30000000 seconds is about 347 days, and it is reapplied in
        ' every constructor.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' With False, methods are not bound to page events by their names, so the base class must
    ''' subscribe its handlers itself.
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
    ''' Sets the RecurringTasksDetails1 field before InitializeAsUserControl and the ID after it.
    ''' Changing the ID string would stop posted values and view state from matching this control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRecurringTasksDetails1() As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx
        Dim ctrl As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx = New interface_taskscheduler_usercontrols_recurringtaskdetails_ascx()
        Me.RecurringTasksDetails1 = CType(ctrl, Global.Web.TaskScheduler.RecurringTaskDetails)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RecurringTasksDetails1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Calls to AddParsedSubObject fix the render order: a line break with indentation, then the
    ''' details control, then a closing line break.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim details As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        details = Me.__BuildControlRecurringTasksDetails1()
        parser.AddParsedSubObject(details)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_editrecurringtask_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).ModuleId = "ffba656d-8c3e-44f1-9e6f-a9e2d4531a0f"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 5
        ' Forces view state encryption for every response from this page.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The template is not run here; it runs when the master fills ContentPlaceHolderMain, and
        ' that ID must match a placeholder in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    ''' <summary>
    ''' The base class initialises first, then the tree is built, so the master and culture are set
    ''' before the lifecycle events; finally the shared dependency list is added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_taskscheduler_editrecurringtask_aspx.__fileDependencies)
    End Sub

    ''' <summary>
    ''' This number feeds view state validation and is the same as the one returned by the create
    ''' page class.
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
