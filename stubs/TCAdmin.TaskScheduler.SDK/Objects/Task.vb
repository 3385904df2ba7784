' Stand-in for the task scheduler SDK's task (TCAdmin.TaskScheduler.SDK.Objects.Task): work that an
' action hands to the servers' agent (a service's start or restart, a recurring task's run), kept in
' the object store with its steps (TaskStep), in order. Execute runs the steps one after the other;
' each step's kind of work (ActionType) is carried out by the handler registered for it
' (RegisterAction: the servers' agent stand-in and the parts register theirs), else, for a kind keyed
' by its settings control, by that control's shared Run(TaskStep) or Run(Date) where it has one (a
' service task, the support auto-close); a step of a kind with neither is recorded in its log and completed. Cancel stops a
' task before its next step.
Imports TCAdmin.TaskScheduler.SDK.Resources.Objects

Namespace TCAdmin.TaskScheduler.SDK.Objects
    Public Class Task
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Private Shared ReadOnly Handlers As New Dictionary(Of String, Action(Of TaskStep))(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Has steps of this kind of work carried out by the handler (which logs into the step and may set its progress).</summary>
        Public Shared Sub RegisterAction(actionType As String, handler As Action(Of TaskStep))
            SyncLock Handlers
                Handlers(actionType) = handler
            End SyncLock
        End Sub

        Public ReadOnly Property TaskId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Status As TaskStatus
            Get
                Return CType(CInt(If(GetValue("Status"), "0")), TaskStatus)
            End Get
            Set(value As TaskStatus)
                SetValue("Status", CInt(value))
            End Set
        End Property

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        Public Property ServiceId As Integer
            Get
                Return CInt(If(GetValue("ServiceId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServiceId", value)
            End Set
        End Property

        ''' <summary>The recurring task whose run this is (0: none).</summary>
        Public Property RecurringTaskId As Integer
            Get
                Return CInt(If(GetValue("RecurringTaskId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RecurringTaskId", value)
            End Set
        End Property

        ''' <summary>
        ''' When the task is to run (universal time); set to its first save's time when not given. A
        ''' task set to run later than its first save is run by the scheduler then (Scheduler).
        ''' </summary>
        Public Property ScheduledTime As Date
            Get
                Return GetDate("ScheduledTime")
            End Get
            Set(value As Date)
                SetValue("ScheduledTime", value)
            End Set
        End Property

        ''' <summary>The local time the task manager's calendar shows the task at.</summary>
        Public ReadOnly Property FilterTime As Date
            Get
                Return Me.ScheduledTime.ToLocalTime()
            End Get
        End Property

        Public Function GetSteps() As List(Of TaskStep)
            Dim id As Integer = Me.Id
            Return GetList(Of TaskStep)().FindAll(Function(s) s.TaskId = id).OrderBy(Function(s) s.StepNumber).ToList()
        End Function

        ''' <summary>Adds a step of this kind of work (saving the task first when it is new).</summary>
        Public Function AddStep(name As String, actionType As String, serverId As Integer, Optional arguments As String = Nothing) As TaskStep
            If Me.Id = 0 Then Me.Save()
            Dim taskStep As New TaskStep With {.TaskId = Me.Id, .StepNumber = GetSteps().Count + 1, .Name = name, .ActionType = actionType, .ServerId = serverId, .Arguments = arguments}
            taskStep.Save()
            Return taskStep
        End Function

        Public Shadows Sub Save()
            If Me.ScheduledTime = Date.MinValue Then Me.ScheduledTime = Date.UtcNow
            MyBase.Save()
        End Sub

        ''' <summary>
        ''' Runs the steps in order; a step that fails ends the task in error, a cancel before a step
        ''' ends it canceled. A task that has started already (here or from another copy) is left alone.
        ''' </summary>
        Public Sub Execute()
            SyncLock Handlers
                Dim stored As Task = If(Me.Id = 0, Nothing, GetById(Of Task)(Me.Id))
                If stored IsNot Nothing AndAlso stored.Status <> TaskStatus.NotExecuted Then Return
                Me.Status = TaskStatus.Executing
                Me.Save()
            End SyncLock
            For Each taskStep As TaskStep In GetSteps()
                If GetById(Of Task)(Me.Id).Status = TaskStatus.Canceled Then
                    Me.Status = TaskStatus.Canceled
                    Exit For
                End If
                If Not RunStep(taskStep) Then
                    Me.Status = TaskStatus.Error
                    Exit For
                End If
            Next
            If Me.Status = TaskStatus.Executing Then Me.Status = TaskStatus.Completed
            Me.Save()
        End Sub

        Private Shared Function RunStep(taskStep As TaskStep) As Boolean
            Dim handler As Action(Of TaskStep) = Nothing
            SyncLock Handlers
                Handlers.TryGetValue(If(taskStep.ActionType, String.Empty), handler)
            End SyncLock
            If handler Is Nothing Then handler = ControlAction(taskStep.ActionType)
            taskStep.Status = TaskStatus.Executing
            taskStep.Save()
            Try
                If handler Is Nothing Then
                    taskStep.AppendLog("Recorded: no agent on this machine carries out " & taskStep.Name & ".")
                Else
                    handler(taskStep)
                End If
                taskStep.Progress = 100
                taskStep.Status = TaskStatus.Completed
            Catch ex As Exception
                taskStep.AppendLog("Error: " & ex.Message, ex.ToString())
                taskStep.Status = TaskStatus.Error
            End Try
            taskStep.Save()
            Return taskStep.Status = TaskStatus.Completed
        End Function

        ''' <summary>
        ''' The work of a kind whose key is its settings control (~/....ascx) and whose control's class
        ''' has a public shared Run(TaskStep) (given the step, with its arguments) or Run(Date) (given
        ''' the time, universal time): that method; else Nothing.
        ''' </summary>
        Private Shared Function ControlAction(key As String) As Action(Of TaskStep)
            If key Is Nothing OrElse Not key.StartsWith("~/", StringComparison.Ordinal) Then Return Nothing
            Dim control As Type
            Try
                control = System.Web.Compilation.BuildManager.GetCompiledType(key)
            Catch ex As Exception
                Return Nothing
            End Try
            Dim runStep As Reflection.MethodInfo = control.GetMethod("Run", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.FlattenHierarchy, Nothing, {GetType(TaskStep)}, Nothing)
            If runStep IsNot Nothing Then Return Sub(taskStep) InvokeStep(runStep, taskStep)
            Dim run As Reflection.MethodInfo = control.GetMethod("Run", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.FlattenHierarchy, Nothing, {GetType(Date)}, Nothing)
            If run Is Nothing Then Return Nothing
            Return Sub(taskStep) taskStep.AppendLog(taskStep.Name & ": done (" & Convert.ToString(run.Invoke(Nothing, New Object() {Date.UtcNow}), Globalization.CultureInfo.InvariantCulture) & ").")
        End Function

        ''' <summary>Runs a control's shared Run(TaskStep) on the step, its error as the step's.</summary>
        Private Shared Sub InvokeStep(run As Reflection.MethodInfo, taskStep As TaskStep)
            Try
                run.Invoke(Nothing, New Object() {taskStep})
            Catch ex As Reflection.TargetInvocationException
                Throw ex.InnerException
            End Try
        End Sub

        ''' <summary>Stops the task before its next step (a task that has ended stays as it is).</summary>
        Public Sub Cancel()
            If Me.Status <> TaskStatus.NotExecuted AndAlso Me.Status <> TaskStatus.Executing Then Return
            Me.Status = TaskStatus.Canceled
            Me.Save()
        End Sub
    End Class
End Namespace
