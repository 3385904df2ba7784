' Stand-in for the servers' agent's task scheduler: in the product the monitor runs the recurring
' tasks; here the stand-in starts with the web application (PreApplicationStartMethod) and looks every
' few seconds for the tasks set to run later whose time has come, and for the enabled recurring
' tasks that are due (NextRun passed). Each recurring task is run once: its
' next run is moved past now before its run starts, then a task is made with a step an action and
' executed (Task.Execute), so the run shows in the task manager and the task log.
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

<Assembly: System.Web.PreApplicationStartMethod(GetType(TCAdmin.TaskScheduler.SDK.Scheduler), "Start")>

Namespace TCAdmin.TaskScheduler.SDK
    Public NotInheritable Class Scheduler
        Private Shared _timer As Threading.Timer
        Private Shared _busy As Integer

        Private Sub New()
        End Sub

        Public Shared Sub Start()
            SyncLock GetType(Scheduler)
                If _timer Is Nothing Then
                    AgentActions.Register()
                    _timer = New Threading.Timer(AddressOf Tick, Nothing, 1000, 5000)
                End If
            End SyncLock
        End Sub

        Private Shared Sub Tick(state As Object)
            If Threading.Interlocked.Exchange(_busy, 1) = 1 Then Return
            Try
                RunDueTasks(Date.UtcNow)
            Catch ex As Exception
                Trace.TraceError("Recurring tasks: " & ex.ToString())
            Finally
                Threading.Interlocked.Exchange(_busy, 0)
            End Try
        End Sub

        ''' <summary>
        ''' Runs each task set to run later than it was made whose time has come, and each enabled
        ''' recurring task that is due at this time (universal time), once.
        ''' </summary>
        Public Shared Sub RunDueTasks(now As Date)
            For Each task As Task In ObjectBase.GetList(Of Task)()
                If task.Status = Resources.Objects.TaskStatus.NotExecuted AndAlso task.ScheduledTime <= now AndAlso task.ScheduledTime > task.CreatedOn Then task.Execute()
            Next
            For Each recurring As RecurringTask In ObjectBase.GetList(Of RecurringTask)()
                If Not recurring.Enabled OrElse recurring.NextRun = Date.MinValue OrElse recurring.NextRun > now Then Continue For
                recurring.SaveRun(now)
                Run(recurring)
            Next
        End Sub

        ''' <summary>Runs the recurring task's actions now, as a task.</summary>
        Public Shared Function Run(recurring As RecurringTask) As Task
            Dim task As New Task With {.Name = recurring.Name, .RecurringTaskId = recurring.Id}
            task.Save()
            For Each action As RecurringTaskAction In recurring.GetActions()
                task.AddStep(action.Action, action.ActionType, action.ServerId, action.Arguments)
            Next
            task.Execute()
            Return task
        End Function
    End Class
End Namespace
