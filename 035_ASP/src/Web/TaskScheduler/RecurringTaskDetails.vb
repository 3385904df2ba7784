Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of the recurring task form (~/Interface/TaskScheduler/UserControls/RecurringTaskDetails.ascx):
    ''' the Schedule tab (name, enabled, the trigger) and the Actions tab (the grid of the task's
    ''' actions, with the action form under it: Apply adds the action, Delete removes the rows ticked,
    ''' Cancel clears the form). The actions are kept with the form until it is saved. With NewMode it
    ''' creates a task; without it, it edits the task of ?rtaskid= and can delete it (with its actions).
    ''' </summary>
    Public Class RecurringTaskDetails
        Inherits Global.Web.Base.ObjectDetails(Of RecurringTask)

        Protected WithEvents TabGeneralSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabActions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripTaskSettings As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents Trigger1 As Global.Web.TaskScheduler.Trigger
        Protected WithEvents PageViewTaskSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents GridActions As Global.Web.Base.Grid
        Protected WithEvents PageViewActions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTaskSettings As Telerik.Web.UI.RadMultiPage

        Private _actionForm As RecurringAction

        Public Sub New()
            MyBase.New("rtaskid", "~/Interface/TaskScheduler/RecurringTasks.aspx", "RecurringTask", "The recurring task has been saved.")
        End Sub

        ''' <summary>The actions of the form, in order: each its kind's key, its server's id and its settings.</summary>
        Private Property Actions As List(Of Triplet)
            Get
                Return If(CType(Me.ViewState("Actions"), List(Of Triplet)), New List(Of Triplet)())
            End Get
            Set(value As List(Of Triplet))
                Me.ViewState("Actions") = value
            End Set
        End Property

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.GridActions.DataSourceAssembly = "TCAdmin.TaskScheduler.SDK"
            Me.GridActions.DataSourceClass = GetType(RecurringTaskAction).FullName
            Me.GridActions.EnableRowSelection = True
            Me.GridActions.EnableMultiRowSelection = True
            AddHandler Me.GridActions.Grid.NeedDataSource, AddressOf GridActions_NeedDataSource
            _actionForm = CType(Me.LoadControl("~/Interface/TaskScheduler/UserControls/RecurringAction.ascx"), RecurringAction)
            _actionForm.ID = "RecurringAction1"
            Me.PageViewActions.Controls.Add(_actionForm)
        End Sub

        Protected Overrides Sub Show(item As RecurringTask)
            Me.TextBoxName.Text = item.Name
            Me.CheckBoxEnabled.Checked = item.Enabled
            Me.Trigger1.LoadTrigger(item)
            Me.Actions = item.GetActions().Select(Function(a) New Triplet(a.ActionType, a.ServerId, a.Arguments)).ToList()
        End Sub

        Protected Overrides Sub Fill(item As RecurringTask)
            item.Name = Me.TextBoxName.Text.Trim()
            item.Enabled = Me.CheckBoxEnabled.Checked
            Me.Trigger1.SaveTrigger(item)
            item.Schedule()
        End Sub

        ''' <summary>The form's actions replace the task's.</summary>
        Protected Overrides Sub Saved(item As RecurringTask)
            Deleting(item)
            For Each action As Triplet In Me.Actions
                Dim stored As New RecurringTaskAction With {.RecurringTaskId = item.Id, .ActionType = CStr(action.First), .ServerId = CInt(action.Second), .Arguments = CStr(action.Third)}
                stored.Save()
            Next
        End Sub

        Protected Overrides Sub Deleting(item As RecurringTask)
            item.GetActions().ForEach(Sub(a) a.Delete())
        End Sub

        ''' <summary>The grid lists the form's actions (not those stored) as actions numbered from 1.</summary>
        Private Sub GridActions_NeedDataSource(sender As Object, e As EventArgs)
            Me.GridActions.Grid.DataSource = Me.Actions.Select(Function(a, i) New RecurringTaskAction With {.Id = i + 1, .ActionType = CStr(a.First), .ServerId = CInt(a.Second), .Arguments = CStr(a.Third)}).ToList()
        End Sub

        ''' <summary>The commands of the action form's buttons.</summary>
        Protected Overrides Function OnBubbleEvent(source As Object, args As EventArgs) As Boolean
            Dim command As CommandEventArgs = TryCast(args, CommandEventArgs)
            If command Is Nothing OrElse Not TypeOf source Is Control OrElse Not IsWithin(CType(source, Control), _actionForm) Then Return False
            Dim actions As List(Of Triplet) = Me.Actions
            Select Case command.CommandName
                Case "Update"
                    Dim kind As RecurringActionType = _actionForm.ActionType
                    If kind Is Nothing Then
                        _actionForm.ShowError("Select the action.")
                    ElseIf kind.RunsOnServer AndAlso _actionForm.ServerId = 0 Then
                        _actionForm.ShowError("Select the server where the action will be executed.")
                    Else
                        actions.Add(New Triplet(kind.UniqueKeyValue, _actionForm.ServerId, _actionForm.Arguments))
                    End If
                Case "Delete"
                    Dim selected As List(Of Integer) = Me.GridActions.SelectedObjects.Select(Function(a) a.Id - 1).ToList()
                    actions = actions.Where(Function(a, i) Not selected.Contains(i)).ToList()
            End Select
            Me.Actions = actions
            Me.RadTabStripTaskSettings.SelectedIndex = 1
            Me.RadMultiPageTaskSettings.SelectedIndex = 1
            Return True
        End Function

        Private Shared Function IsWithin(control As Control, container As Control) As Boolean
            While control IsNot Nothing
                If control Is container Then Return True
                control = control.Parent
            End While
            Return False
        End Function
    End Class
End Namespace
