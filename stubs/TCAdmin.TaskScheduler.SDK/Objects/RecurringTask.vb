' Stand-in for the task scheduler SDK's recurring task (TCAdmin.TaskScheduler.SDK.Objects.RecurringTask):
' a named schedule (its trigger: once, every n days, every n weeks on some week days, or in some
' months on some days, at the start's time of day, optionally repeated every interval for a while
' after each start) and its actions (RecurringTaskAction), kept in the object store. NextRun is the
' next time it is due; the scheduler (Scheduler) runs it then, once, as a task with a step an action.
Imports TCAdmin.TaskScheduler.SDK.Resources.Objects

Namespace TCAdmin.TaskScheduler.SDK.Objects
    Public Class RecurringTask
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        ''' <summary>The game service whose task this is (a service task; 0: none).</summary>
        Public Property ServiceId As Integer
            Get
                Return CInt(If(GetValue("ServiceId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServiceId", value)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return If(GetValue("Enabled"), "True") = "True"
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        Public Property TriggerType As TriggerType
            Get
                Return CType(CInt(If(GetValue("TriggerType"), "0")), TriggerType)
            End Get
            Set(value As TriggerType)
                SetValue("TriggerType", CInt(value))
            End Set
        End Property

        ''' <summary>The first time it is due (universal time).</summary>
        Public Property StartTime As Date
            Get
                Return GetDate("StartTime")
            End Get
            Set(value As Date)
                SetValue("StartTime", value)
            End Set
        End Property

        ''' <summary>Every how many days (daily) or weeks (weekly).</summary>
        Public Property RecurEvery As Integer
            Get
                Return Math.Max(1, CInt(If(GetValue("RecurEvery"), "1")))
            End Get
            Set(value As Integer)
                SetValue("RecurEvery", value)
            End Set
        End Property

        Public Property WeekDays As Days
            Get
                Return CType(CInt(If(GetValue("WeekDays"), "0")), Days)
            End Get
            Set(value As Days)
                SetValue("WeekDays", CInt(value))
            End Set
        End Property

        Public Property Months As Months
            Get
                Return CType(CInt(If(GetValue("Months"), "0")), Months)
            End Get
            Set(value As Months)
                SetValue("Months", CInt(value))
            End Set
        End Property

        Public Property MonthDays As NumericDays
            Get
                Return CType(CLng(If(GetValue("MonthDays"), "0")), NumericDays)
            End Get
            Set(value As NumericDays)
                SetValue("MonthDays", CLng(value))
            End Set
        End Property

        ''' <summary>Repeated every RepeatInterval minutes for RepeatFor minutes after each start (0: not repeated).</summary>
        Public Property RepeatInterval As Integer
            Get
                Return CInt(If(GetValue("RepeatInterval"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RepeatInterval", value)
            End Set
        End Property

        Public Property RepeatFor As Integer
            Get
                Return CInt(If(GetValue("RepeatFor"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RepeatFor", value)
            End Set
        End Property

        ''' <summary>When it is next due (universal time); Date.MinValue: not again.</summary>
        Public Property NextRun As Date
            Get
                Return GetDate("NextRun")
            End Get
            Set(value As Date)
                SetValue("NextRun", If(value = Date.MinValue, Nothing, CObj(value)))
            End Set
        End Property

        Public Property LastRun As Date
            Get
                Return GetDate("LastRun")
            End Get
            Set(value As Date)
                SetValue("LastRun", value)
            End Set
        End Property

        ''' <summary>Sets the next run: the trigger's first time after the last run (from the start when it has not run).</summary>
        Public Sub Schedule()
            Me.NextRun = GetNextRun(If(Me.LastRun = Date.MinValue, Me.StartTime, Me.LastRun.AddSeconds(1)))
        End Sub

        ''' <summary>Saves the task, scheduled (Schedule).</summary>
        Public Shadows Sub Save()
            Schedule()
            MyBase.Save()
        End Sub

        ''' <summary>Records a run that starts now and moves the next run past it.</summary>
        Friend Sub SaveRun(now As Date)
            Me.LastRun = now
            Me.NextRun = GetNextRun(now.AddSeconds(1))
            MyBase.Save()
        End Sub

        Public Function GetActions() As List(Of RecurringTaskAction)
            Dim id As Integer = Me.Id
            Return GetList(Of RecurringTaskAction)().FindAll(Function(a) a.RecurringTaskId = id)
        End Function

        ''' <summary>Deletes the task and its actions.</summary>
        Public Shadows Sub Delete()
            GetActions().ForEach(Sub(a) a.Delete())
            MyBase.Delete()
        End Sub

        ''' <summary>
        ''' The first time the trigger is due at or after the given time (universal time), or
        ''' Date.MinValue when it is not due again. Days, weeks and months are counted in local time.
        ''' </summary>
        Public Function GetNextRun(after As Date) As Date
            Dim start As Date = Me.StartTime.ToLocalTime()
            Dim from As Date = after.ToLocalTime()
            Dim repeatFor As Integer = If(Me.RepeatInterval > 0, Math.Max(0, Me.RepeatFor), 0)
            Dim day As Date = If(from.AddMinutes(-repeatFor).Date > start.Date, from.AddMinutes(-repeatFor).Date, start.Date)
            For i As Integer = 0 To 3 * 366 * Me.RecurEvery
                If IsRunDay(day, start) Then
                    Dim first As Date = day.Add(start.TimeOfDay)
                    Dim minutes As Integer = 0
                    Do
                        Dim time As Date = first.AddMinutes(minutes)
                        If time >= start AndAlso time >= from Then Return time.ToUniversalTime()
                        If Me.RepeatInterval <= 0 Then Exit Do
                        minutes += Me.RepeatInterval
                    Loop While minutes <= repeatFor
                End If
                If Me.TriggerType = TriggerType.OneTime Then Exit For
                day = day.AddDays(1)
            Next
            Return Date.MinValue
        End Function

        Private Function IsRunDay(day As Date, start As Date) As Boolean
            Dim days As Integer = CInt((day - start.Date).TotalDays)
            Select Case Me.TriggerType
                Case TriggerType.OneTime
                    Return days = 0
                Case TriggerType.Daily
                    Return days Mod Me.RecurEvery = 0
                Case TriggerType.Weekly
                    Dim weeks As Integer = CInt(Math.Floor((days + CInt(start.DayOfWeek)) / 7.0))
                    Return weeks Mod Me.RecurEvery = 0 AndAlso (Me.WeekDays And CType(1 << CInt(day.DayOfWeek), Days)) <> 0
                Case Else
                    Return (Me.Months And CType(1 << (day.Month - 1), Months)) <> 0 AndAlso (Me.MonthDays And CType(1L << (day.Day - 1), NumericDays)) <> 0
            End Select
        End Function

        Public Overrides Function GetGridColumns() As List(Of TCAdmin.SDK.Objects.GridColumnInfo)
            Dim columns As List(Of TCAdmin.SDK.Objects.GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = {"Name", "Enabled", "TriggerType", "NextRun", "LastRun"}.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
