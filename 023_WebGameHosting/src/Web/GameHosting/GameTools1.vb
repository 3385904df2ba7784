Imports TCAdmin.TaskScheduler.SDK.Objects

''' <summary>
''' Code-behind of the game tools (~/Interface/GameHosting/UserControls/GameTools.ascx): the tool
''' chosen in DropDownListTool shows its own panel (the verify/repair game accounts tool is loaded into
''' PlaceHolderDynamic), and Save runs it now or at the time given: a task of the task scheduler (one
''' per server where the tool says so) with a step a service (or the tool's one step), which the task
''' manager and the task log show.
''' </summary>
Public Class GameTools1
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents TabTools As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripTools As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
    Protected WithEvents LabelSchedule As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonExecuteNow As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonExecuteTime As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelExecuteTime As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DateTimeExecuteTime As Global.Web.Base.DateTimePicker
    Protected WithEvents TRExecuteTime As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelTool As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListTool As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents PlaceHolderDynamic As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessRestartServices1 As Global.Web.GameHosting.ProcessRestartServices
    Protected WithEvents PlaceHolder1 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchUpdate1 As Global.Web.GameHosting.ProcessBatchUpdate
    Protected WithEvents PlaceHolder2 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchCreate1 As Global.Web.GameHosting.ProcessBatchCreate
    Protected WithEvents PlaceHolder3 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchDelete1 As Global.Web.GameHosting.ProcessBatchDelete
    Protected WithEvents PlaceHolder5 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchSteamUpdate1 As Global.Web.GameHosting.ProcessBatchSteamUpdate
    Protected WithEvents PlaceHolder6 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessSteamGameDownloader1 As Global.Web.GameHosting.ProcessSteamGameDownloader
    Protected WithEvents PlaceHolder7 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchModInstall1 As Global.Web.GameHosting.ProcessBatchModInstall
    Protected WithEvents PlaceHolder8 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PanelToolsContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewTools As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPageTools As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

    Private _verifyGameAccounts As Global.Web.GameHosting.ProcessVerifyGameAccounts

    ''' <summary>Shows the panel of the tool chosen (its place holder's number is the tool's value); the verify/repair game accounts tool has none and is loaded into PlaceHolderDynamic.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Me.TabToolBar1.ButtonDelete.Visible = False
        Dim tool As String = Me.DropDownListTool.SelectedValue
        For Each holder As TCAdmin.SDK.Web.UI.PlaceHolder In {Me.PlaceHolder1, Me.PlaceHolder2, Me.PlaceHolder3, Me.PlaceHolder5, Me.PlaceHolder6, Me.PlaceHolder7, Me.PlaceHolder8}
            holder.Visible = holder.ID = "PlaceHolder" & tool
        Next
        If tool <> "4" Then Return
        Dim control As System.Web.UI.Control = Me.LoadControl("~/Interface/GameHosting/UserControls/ProcessVerifyGameAccounts.ascx")
        control.ID = "ProcessVerifyGameAccounts1"
        Me.PlaceHolderDynamic.Controls.Add(control)
        _verifyGameAccounts = DirectCast(control, Global.Web.GameHosting.ProcessVerifyGameAccounts)
    End Sub

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        Me.TRExecuteTime.Visible = Me.RadioButtonExecuteTime.Checked
    End Sub

    ''' <summary>
    ''' Save runs the tool chosen: its steps (those of the services its form picks), in one task, or
    ''' one task per server where the tool says so, executed now, or at the time given by the scheduler.
    ''' </summary>
    Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
        If e.Item.Value <> "save" Then Return
        Dim steps As New List(Of TaskStep)()
        Dim perServer As Boolean
        Dim message As String
        Select Case Me.DropDownListTool.SelectedValue
            Case "1"
                message = Me.ProcessRestartServices1.GetSteps(steps, perServer)
            Case "2"
                message = Me.ProcessBatchUpdate1.GetSteps(steps, perServer)
            Case "3"
                message = Me.ProcessBatchCreate1.GetSteps(steps, perServer)
            Case "4"
                message = _verifyGameAccounts.GetSteps(steps, perServer)
            Case "5"
                message = Me.ProcessBatchDelete1.GetSteps(steps, perServer)
            Case "6"
                message = Me.ProcessBatchSteamUpdate1.GetSteps(steps, perServer)
            Case "7"
                message = Me.ProcessSteamGameDownloader1.GetSteps(steps, perServer)
            Case "8"
                message = Me.ProcessBatchModInstall1.GetSteps(steps, perServer)
            Case Else
                message = "Select a tool."
        End Select
        If message Is Nothing AndAlso steps.Count = 0 Then message = "No service matches the choices."
        If message IsNot Nothing Then
            Me.TabToolBar1.ShowError(message)
            Return
        End If
        Dim runAt As Date? = If(Me.RadioButtonExecuteTime.Checked, Me.DateTimeExecuteTime.SelectedDate, Nothing)
        If runAt.HasValue AndAlso runAt.Value <= Date.Now Then runAt = Nothing
        Dim errors As New List(Of String)()
        For Each group As IGrouping(Of Integer, TaskStep) In steps.GroupBy(Function(s) If(perServer, s.ServerId, 0))
            Dim servers As List(Of Integer) = group.Select(Function(s) s.ServerId).Distinct().ToList()
            Dim services As List(Of String) = group.Select(Function(s) System.Web.HttpUtility.ParseQueryString(s.Arguments)("serviceid")).Distinct().ToList()
            Dim task As New Task With {.Name = Me.DropDownListTool.SelectedItem.Text, .ServerId = If(servers.Count = 1, servers(0), 0), .ServiceId = If(services.Count = 1, CInt(Val(services(0))), 0)}
            If perServer Then task.Name &= " (" & TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Server)(group.Key).Name & ")"
            If runAt.HasValue Then task.ScheduledTime = runAt.Value.ToUniversalTime()
            For Each taskStep As TaskStep In group
                task.AddStep(taskStep.Name, taskStep.ActionType, taskStep.ServerId, taskStep.Arguments)
            Next
            If runAt.HasValue Then Continue For
            task.Execute()
            Dim failed As TaskStep = task.GetSteps().Find(Function(s) s.Status = TCAdmin.TaskScheduler.SDK.Resources.Objects.TaskStatus.Error)
            If failed IsNot Nothing Then errors.Add(failed.Name & ": " & failed.CurrentAction)
        Next
        If errors.Count > 0 Then
            Me.TabToolBar1.ShowError(String.Join(" ", errors))
        Else
            Me.TabToolBar1.ShowInformation(If(runAt.HasValue, "The tool's task has been scheduled.", "The tool has run; its task is in the task manager."))
        End If
    End Sub
End Class
