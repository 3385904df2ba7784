' Builds the task status popup page over Web.TaskScheduler.TaskStatusPopup. Unlike the other
' pages, it uses Dialog.master and flags itself as a dialog. The first instance wraps the four
' dependency paths into Shared state, and FrameworkInitialize attaches that state on every request
' after building the tree. A template for ContentPlaceHolderMain creates the TaskStatusPopup1
' control and stores it in the inherited field when the dialog master lays out that region.
Imports TCAdmin.SDK.Web
Imports Web.TaskScheduler

Namespace ASP
''' <summary>
''' Reads session state through IReadOnlySessionState, which avoids taking the exclusive per-session
''' lock.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_taskscheduler_taskstatuspopup_aspx
    Inherits Global.Web.TaskScheduler.TaskStatusPopup
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by all instances, so the dependency array is built and wrapped once per application
    ''' domain.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/TaskStatusPopup.aspx"
        If Not interface_taskscheduler_taskstatuspopup_aspx.__initialized Then
            ' New String(3) gives four entries, at indices 0 through 3, including the dialog
            ' master and the progress bar control.
            Dim dependencies() As String = New String(3) {}
            dependencies(0) = "~/Interface/TaskScheduler/TaskStatusPopup.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
            dependencies(2) = "~/Interface/Base/UserControls/Progress/ProgressBar.ascx"
            dependencies(3) = "~/Interface/TaskScheduler/UserControls/TaskStatusPopup.ascx"
            interface_taskscheduler_taskstatuspopup_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_taskscheduler_taskstatuspopup_aspx.__initialized = True
        End If
        ' Measured in seconds, 30000000 comes to about 347 days, and it is set again by each
        ' instance.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False disables by-name event wiring, so the base class must hook its handlers up itself.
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
    ''' The field is assigned before InitializeAsUserControl so the base class sees the control. The
    ''' ID set afterwards is what postback and view state data are keyed on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTaskStatusPopup1() As interface_taskscheduler_usercontrols_taskstatuspopup_ascx
        Dim ctrl As interface_taskscheduler_usercontrols_taskstatuspopup_ascx = New interface_taskscheduler_usercontrols_taskstatuspopup_ascx()
        Me.TaskStatusPopup1 = CType(ctrl, Global.Web.TaskScheduler.TaskStatusPopup1)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TaskStatusPopup1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim popup As interface_taskscheduler_usercontrols_taskstatuspopup_ascx
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        popup = Me.__BuildControlTaskStatusPopup1()
        parser.AddParsedSubObject(popup)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_taskstatuspopup_aspx)
        __ctrl.Title = ""
        ' Dialog.master must contain a ContentPlaceHolderMain placeholder, because the template
        ' registered below targets that ID.
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).ModuleId = "ffba656d-8c3e-44f1-9e6f-a9e2d4531a0f"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 1
        ' The IsDialog flag is set through the TCAdmin page type alongside ModuleId and PageId,
        ' and only this page sets it.
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).IsDialog = True
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' This page adds no literal after the template, so its control tree holds only the content
        ' registered here.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
    End Sub

    ''' <summary>
    ''' The base setup runs before the tree is built, which puts the dialog master and culture in
    ''' place before the lifecycle begins; the shared dependencies are attached afterwards.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_taskscheduler_taskstatuspopup_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' This number identifies the page type during view state validation.
        Return -1464132521
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
