Imports TCAdmin.TaskScheduler.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Resources.Objects

Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of the trigger form (~/Interface/TaskScheduler/UserControls/Trigger.ascx), the
    ''' schedule of a recurring task: its type (once, daily, weekly, monthly) shows the start and the
    ''' fields of that type; "Repeat task" shows how often and for how long a run is repeated.
    ''' LoadTrigger shows a task's trigger, SaveTrigger sets it; a start left empty is now.
    ''' </summary>
    Public Class Trigger
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelOneTimeStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeOneTimeStartTime As Global.Web.Base.DateTimePicker
        Protected WithEvents PlaceHolderOneTime As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelDailyStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeDailyStartTime As Global.Web.Base.DateTimePicker
        Protected WithEvents LabelDailyRecur As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxDailyRecur As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDailyRecurDays As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderDaily As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelWeeklyStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeWeeklyStartTime As Global.Web.Base.DateTimePicker
        Protected WithEvents LabelWeeklyRecur As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxWeeklyRecur As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelWeeklyRecurWeeks As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderWeeklyDays As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderWeekly As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelMonthlyStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeMonthlyStartTime As Global.Web.Base.DateTimePicker
        Protected WithEvents LabelMonthlyMonth As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderMonthlyMonths As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelMonthlyDays As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderMonthlyDays As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderMonthly As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents CheckBoxRepeatTask As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PlaceHolderRepeatTask As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelRepeatEvery As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxRepeatInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents DropDownListRepeatInterval As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelRepeatIntervalFor As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxRepeatIntervalFor As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents DropDownListRepeatIntervalFor As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolderRepeatTaskOptions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Private ReadOnly Property SelectedType As TriggerType
            Get
                Return CType(CInt(If(String.IsNullOrEmpty(Me.DropDownListType.SelectedValue), "0", Me.DropDownListType.SelectedValue)), TriggerType)
            End Get
        End Property

        Private ReadOnly Property StartPickers As Global.Web.Base.DateTimePicker()
            Get
                Return {Me.DateTimeOneTimeStartTime, Me.DateTimeDailyStartTime, Me.DateTimeWeeklyStartTime, Me.DateTimeMonthlyStartTime}
            End Get
        End Property

        Public Sub LoadTrigger(task As RecurringTask)
            Me.DropDownListType.SelectedValue = CInt(task.TriggerType).ToString()
            Dim start As Date = If(task.StartTime = Date.MinValue, Date.Now, task.StartTime.ToLocalTime())
            For Each picker As Global.Web.Base.DateTimePicker In Me.StartPickers
                picker.SelectedDate = start
            Next
            Me.NumericTextBoxDailyRecur.Value = task.RecurEvery
            Me.NumericTextBoxWeeklyRecur.Value = task.RecurEvery
            Me.PlaceHolderWeeklyDays.Flags = task.WeekDays
            Me.PlaceHolderMonthlyMonths.Flags = task.Months
            Me.PlaceHolderMonthlyDays.Flags = task.MonthDays
            Me.CheckBoxRepeatTask.Checked = task.RepeatInterval > 0
            ShowMinutes(task.RepeatInterval, Me.NumericTextBoxRepeatInterval, Me.DropDownListRepeatInterval)
            ShowMinutes(task.RepeatFor, Me.NumericTextBoxRepeatIntervalFor, Me.DropDownListRepeatIntervalFor)
        End Sub

        Public Sub SaveTrigger(task As RecurringTask)
            Dim type As TriggerType = Me.SelectedType
            task.TriggerType = type
            task.StartTime = If(Me.StartPickers(CInt(type)).SelectedDate, Date.Now)
            Dim recur As Double? = If(type = TriggerType.Weekly, Me.NumericTextBoxWeeklyRecur.Value, Me.NumericTextBoxDailyRecur.Value)
            task.RecurEvery = CInt(If(recur, 1))
            task.WeekDays = CType(Me.PlaceHolderWeeklyDays.Flags, Days)
            task.Months = CType(Me.PlaceHolderMonthlyMonths.Flags, Months)
            task.MonthDays = CType(Me.PlaceHolderMonthlyDays.Flags, NumericDays)
            task.RepeatInterval = If(Me.CheckBoxRepeatTask.Checked, ReadMinutes(Me.NumericTextBoxRepeatInterval, Me.DropDownListRepeatInterval), 0)
            task.RepeatFor = If(Me.CheckBoxRepeatTask.Checked, ReadMinutes(Me.NumericTextBoxRepeatIntervalFor, Me.DropDownListRepeatIntervalFor), 0)
        End Sub

        ''' <summary>Minutes as hours ("1") when they make whole hours, else as minutes ("0").</summary>
        Private Shared Sub ShowMinutes(minutes As Integer, box As TCAdmin.SDK.Web.UI.NumericTextBox, unit As TCAdmin.SDK.Web.UI.DropDownList)
            Dim hours As Boolean = minutes >= 60 AndAlso minutes Mod 60 = 0
            box.Value = If(hours, minutes \ 60, minutes)
            unit.SelectedValue = If(hours, "1", "0")
        End Sub

        Private Shared Function ReadMinutes(box As TCAdmin.SDK.Web.UI.NumericTextBox, unit As TCAdmin.SDK.Web.UI.DropDownList) As Integer
            Return CInt(If(box.Value, 0)) * If(unit.SelectedValue = "1", 60, 1)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim type As TriggerType = Me.SelectedType
            Me.PlaceHolderOneTime.Visible = type = TriggerType.OneTime
            Me.PlaceHolderDaily.Visible = type = TriggerType.Daily
            Me.PlaceHolderWeekly.Visible = type = TriggerType.Weekly
            Me.PlaceHolderMonthly.Visible = type = TriggerType.Monthly
            Me.PlaceHolderRepeatTask.Visible = True
            Me.PlaceHolderRepeatTaskOptions.Visible = Me.CheckBoxRepeatTask.Checked
        End Sub
    End Class
End Namespace
