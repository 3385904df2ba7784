Option Strict On
Option Explicit On

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_taskscheduler_usercontrols_trigger_ascx
    Inherits Global.Web.TaskScheduler.Trigger

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/Trigger.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    Protected Overloads Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelType() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelType = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelType"
        __ctrl.Text = "Type:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListType() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListType = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListType"
        __ctrl.EnumAssembly = "TCAdmin.TaskScheduler.SDK"
        __ctrl.EnumType = "TCAdmin.TaskScheduler.SDK.Resources.Objects.TriggerType"
        __ctrl.ToolTip = "Select the type of schedule that you want to create."
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelOneTimeStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelOneTimeStart = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelOneTimeStart"
        __ctrl.Text = "Start:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeOneTimeStartTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim __ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeOneTimeStartTime = CType(__ctrl, Global.Web.Base.DateTimePicker)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "DateTimeOneTimeStartTime"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderOneTime() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderOneTime = __ctrl
        __ctrl.ID = "PlaceHolderOneTime"
        __ctrl.Visible = False
        Dim labelStart As Global.TCAdmin.SDK.Web.UI.Label
        Dim dateTimeStart As interface_base_usercontrols_objectselection_datetime_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelStart = __BuildControlLabelOneTimeStart()
        __parser.AddParsedSubObject(labelStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        dateTimeStart = __BuildControlDateTimeOneTimeStartTime()
        __parser.AddParsedSubObject(dateTimeStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDailyStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDailyStart = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDailyStart"
        __ctrl.Text = "Start:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeDailyStartTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim __ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeDailyStartTime = CType(__ctrl, Global.Web.Base.DateTimePicker)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "DateTimeDailyStartTime"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDailyRecur() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDailyRecur = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDailyRecur"
        __ctrl.Text = "Recur Every:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxDailyRecur() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxDailyRecur = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxDailyRecur"
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __ctrl
        Dim initialValue As Nullable(Of Double) = New Nullable(Of Double)(1.0R)
        textBox.Value = initialValue
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDailyRecurDays() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDailyRecurDays = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDailyRecurDays"
        __ctrl.Text = "Days"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDaily() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDaily = __ctrl
        __ctrl.ID = "PlaceHolderDaily"
        __ctrl.Visible = False
        Dim labelStart As Global.TCAdmin.SDK.Web.UI.Label
        Dim dateTimeStart As interface_base_usercontrols_objectselection_datetime_ascx
        Dim labelRecur As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxRecur As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim labelRecurDays As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelStart = __BuildControlLabelDailyStart()
        __parser.AddParsedSubObject(labelStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        dateTimeStart = __BuildControlDateTimeDailyStartTime()
        __parser.AddParsedSubObject(dateTimeStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelRecur = __BuildControlLabelDailyRecur()
        __parser.AddParsedSubObject(labelRecur)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        textBoxRecur = __BuildControlNumericTextBoxDailyRecur()
        __parser.AddParsedSubObject(textBoxRecur)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "        "))
        labelRecurDays = __BuildControlLabelDailyRecurDays()
        __parser.AddParsedSubObject(labelRecurDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWeeklyStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelWeeklyStart = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWeeklyStart"
        __ctrl.Text = "Start:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeWeeklyStartTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim __ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeWeeklyStartTime = CType(__ctrl, Global.Web.Base.DateTimePicker)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "DateTimeWeeklyStartTime"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWeeklyRecur() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelWeeklyRecur = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWeeklyRecur"
        __ctrl.Text = "Recur Every:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxWeeklyRecur() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxWeeklyRecur = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxWeeklyRecur"
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __ctrl
        Dim initialValue As Nullable(Of Double) = New Nullable(Of Double)(1.0R)
        textBox.Value = initialValue
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWeeklyRecurWeeks() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelWeeklyRecurWeeks = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWeeklyRecurWeeks"
        __ctrl.Text = "Weeks On:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderWeeklyDays() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderWeeklyDays = __ctrl
        __ctrl.ID = "PlaceHolderWeeklyDays"
        __ctrl.FlagType = "TCAdmin.TaskScheduler.SDK.Objects.Days, TCAdmin.TaskScheduler.SDK"
        __ctrl.FlagColumns = 4
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderWeekly() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderWeekly = __ctrl
        __ctrl.ID = "PlaceHolderWeekly"
        __ctrl.Visible = False
        Dim labelStart As Global.TCAdmin.SDK.Web.UI.Label
        Dim dateTimeStart As interface_base_usercontrols_objectselection_datetime_ascx
        Dim labelRecur As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxRecur As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim labelRecurWeeks As Global.TCAdmin.SDK.Web.UI.Label
        Dim placeHolderDays As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelStart = __BuildControlLabelWeeklyStart()
        __parser.AddParsedSubObject(labelStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        dateTimeStart = __BuildControlDateTimeWeeklyStartTime()
        __parser.AddParsedSubObject(dateTimeStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelRecur = __BuildControlLabelWeeklyRecur()
        __parser.AddParsedSubObject(labelRecur)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        textBoxRecur = __BuildControlNumericTextBoxWeeklyRecur()
        __parser.AddParsedSubObject(textBoxRecur)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "        "))
        labelRecurWeeks = __BuildControlLabelWeeklyRecurWeeks()
        __parser.AddParsedSubObject(labelRecurWeeks)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        placeHolderDays = __BuildControlPlaceHolderWeeklyDays()
        __parser.AddParsedSubObject(placeHolderDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMonthlyStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMonthlyStart = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMonthlyStart"
        __ctrl.Text = "Start:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeMonthlyStartTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim __ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeMonthlyStartTime = CType(__ctrl, Global.Web.Base.DateTimePicker)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "DateTimeMonthlyStartTime"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMonthlyMonth() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMonthlyMonth = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMonthlyMonth"
        __ctrl.Text = "Months:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMonthlyMonths() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderMonthlyMonths = __ctrl
        __ctrl.ID = "PlaceHolderMonthlyMonths"
        __ctrl.FlagType = "TCAdmin.TaskScheduler.SDK.Objects.Months, TCAdmin.TaskScheduler.SDK"
        __ctrl.FlagColumns = 4
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMonthlyDays() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMonthlyDays = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMonthlyDays"
        __ctrl.Text = "Days:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMonthlyDays() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderMonthlyDays = __ctrl
        __ctrl.ID = "PlaceHolderMonthlyDays"
        __ctrl.FlagType = "TCAdmin.TaskScheduler.SDK.Objects.NumericDays, TCAdmin.TaskScheduler.SDK"
        __ctrl.FlagColumns = 4
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMonthly() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderMonthly = __ctrl
        __ctrl.ID = "PlaceHolderMonthly"
        __ctrl.Visible = False
        Dim labelStart As Global.TCAdmin.SDK.Web.UI.Label
        Dim dateTimeStart As interface_base_usercontrols_objectselection_datetime_ascx
        Dim labelMonths As Global.TCAdmin.SDK.Web.UI.Label
        Dim placeHolderMonths As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim labelDays As Global.TCAdmin.SDK.Web.UI.Label
        Dim placeHolderDays As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelStart = __BuildControlLabelMonthlyStart()
        __parser.AddParsedSubObject(labelStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        dateTimeStart = __BuildControlDateTimeMonthlyStartTime()
        __parser.AddParsedSubObject(dateTimeStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">" & vbCrLf & "        "))
        labelMonths = __BuildControlLabelMonthlyMonth()
        __parser.AddParsedSubObject(labelMonths)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        placeHolderMonths = __BuildControlPlaceHolderMonthlyMonths()
        __parser.AddParsedSubObject(placeHolderMonths)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">" & vbCrLf & "        "))
        labelDays = __BuildControlLabelMonthlyDays()
        __parser.AddParsedSubObject(labelDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        placeHolderDays = __BuildControlPlaceHolderMonthlyDays()
        __parser.AddParsedSubObject(placeHolderDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRepeatTask() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxRepeatTask = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxRepeatTask"
        __ctrl.AutoPostBack = True
        __ctrl.Text = "Repeat task"
        __ctrl.ToolTip = "Specify if the task will be executed again one or more times within the following 24 hours."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderRepeatTask() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderRepeatTask = __ctrl
        __ctrl.ID = "PlaceHolderRepeatTask"
        __ctrl.Visible = False
        Dim checkBoxRepeat As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        checkBoxRepeat = __BuildControlCheckBoxRepeatTask()
        __parser.AddParsedSubObject(checkBoxRepeat)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRepeatEvery() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRepeatEvery = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRepeatEvery"
        __ctrl.Text = "Repeat Every:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxRepeatInterval() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxRepeatInterval = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxRepeatInterval"
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __ctrl
        Dim initialValue As Nullable(Of Double) = New Nullable(Of Double)(0.0R)
        textBox.Value = initialValue
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "Minutes"
        __ctrl.Value = "0"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "Hours"
        __ctrl.Value = "1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim itemMinutes As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control3()
        __ctrl.Add(itemMinutes)
        Dim itemHours As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control4()
        __ctrl.Add(itemHours)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListRepeatInterval() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListRepeatInterval = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListRepeatInterval"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onchange", "RepeatIntervalChanged(this)")
        __BuildControl__control2(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRepeatIntervalFor() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRepeatIntervalFor = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRepeatIntervalFor"
        __ctrl.Text = "For:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxRepeatIntervalFor() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxRepeatIntervalFor = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxRepeatIntervalFor"
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __ctrl
        Dim initialValue As Nullable(Of Double) = New Nullable(Of Double)(0.0R)
        textBox.Value = initialValue
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "Minutes"
        __ctrl.Value = "0"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "Hours"
        __ctrl.Value = "1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim itemMinutes As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control6()
        __ctrl.Add(itemMinutes)
        Dim itemHours As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control7()
        __ctrl.Add(itemHours)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListRepeatIntervalFor() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListRepeatIntervalFor = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListRepeatIntervalFor"
        __BuildControl__control5(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderRepeatTaskOptions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderRepeatTaskOptions = __ctrl
        __ctrl.ID = "PlaceHolderRepeatTaskOptions"
        __ctrl.Visible = False
        Dim labelEvery As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxInterval As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim dropDownInterval As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim labelFor As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxFor As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim dropDownFor As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelEvery = __BuildControlLabelRepeatEvery()
        __parser.AddParsedSubObject(labelEvery)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        textBoxInterval = __BuildControlNumericTextBoxRepeatInterval()
        __parser.AddParsedSubObject(textBoxInterval)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "        "))
        dropDownInterval = __BuildControlDropDownListRepeatInterval()
        __parser.AddParsedSubObject(dropDownInterval)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>    " & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelFor = __BuildControlLabelRepeatIntervalFor()
        __parser.AddParsedSubObject(labelFor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        textBoxFor = __BuildControlNumericTextBoxRepeatIntervalFor()
        __parser.AddParsedSubObject(textBoxFor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "        "))
        dropDownFor = __BuildControlDropDownListRepeatIntervalFor()
        __parser.AddParsedSubObject(dropDownFor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __RenderRadScriptBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function RepeatIntervalChanged(ctrl) {" & vbCrLf & "        var repeatinterval = $find(""")
        __w.Write(NumericTextBoxRepeatInterval.ClientID)
        Me.WriteUTF8ResourceString(__w, 0, 359, True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_trigger_ascx)
        Dim labelType As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownType As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim placeHolderOneTime As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolderDaily As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolderWeekly As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolderMonthly As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolderRepeat As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolderRepeatOptions As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        labelType = __BuildControlLabelType()
        __parser.AddParsedSubObject(labelType)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        dropDownType = __BuildControlDropDownListType()
        __parser.AddParsedSubObject(dropDownType)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        placeHolderOneTime = __BuildControlPlaceHolderOneTime()
        __parser.AddParsedSubObject(placeHolderOneTime)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        placeHolderDaily = __BuildControlPlaceHolderDaily()
        __parser.AddParsedSubObject(placeHolderDaily)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        placeHolderWeekly = __BuildControlPlaceHolderWeekly()
        __parser.AddParsedSubObject(placeHolderWeekly)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        placeHolderMonthly = __BuildControlPlaceHolderMonthly()
        __parser.AddParsedSubObject(placeHolderMonthly)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        placeHolderRepeat = __BuildControlPlaceHolderRepeatTask()
        __parser.AddParsedSubObject(placeHolderRepeat)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        placeHolderRepeatOptions = __BuildControlPlaceHolderRepeatTaskOptions()
        __parser.AddParsedSubObject(placeHolderRepeatOptions)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        scriptBlock = __BuildControlRadScriptBlock1()
        __parser.AddParsedSubObject(scriptBlock)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
