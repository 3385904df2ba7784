Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_taskscheduler_usercontrols_recurringtasks_ascx
    Inherits Global.Web.TaskScheduler.RecurringTasks1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/RecurringTasks.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGridRecurringTasks() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_grid_grid_ascx()
        Me.GridRecurringTasks = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridRecurringTasks"
        __ctrl.CanAddNew = True
        __ctrl.DataSourceAssembly = "TCAdmin.TaskScheduler.SDK"
        __ctrl.DataSourceClass = "TCAdmin.TaskScheduler.SDK.Objects.RecurringTask"
        __ctrl.OnRowClickUrl = "~/Interface/TaskScheduler/EditRecurringTask.aspx?rtaskid={0}"
        __ctrl.AddNewUrl = "~/Interface/TaskScheduler/CreateRecurringTask.aspx"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_recurringtasks_ascx)
        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridRecurringTasks()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
