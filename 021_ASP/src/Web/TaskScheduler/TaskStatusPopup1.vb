Imports System.Globalization
Imports System.Web
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Resources.Objects

Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of the task status pop-up (~/Interface/TaskScheduler/UserControls/TaskStatusPopup.ascx):
    ''' the task of ?taskid=, its current step (the one running, else the last one that ran) with its
    ''' number, what it is doing and its progress bar, and the task's status. Start runs a task not yet
    ''' executed; Cancel stops a task before its next step. While the task runs, the page reloads itself.
    ''' Info opens the task's log.
    ''' </summary>
    Public Class TaskStatusPopup1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Timer1 As System.Web.UI.Timer
        Protected WithEvents LabelTask As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTaskName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkOpenPopUp As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents HyperLinkMoreInfo As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelStep As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStepName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStepCount As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStepAction As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStepProgressPercent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ProgressBarStep As Global.Web.Base.ProgressBar
        Protected WithEvents PanelStepProgress As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents ButtonStart As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelButtons As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents HiddenFieldXmlHttpStatus As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldInitialStatus As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents XmlHttpPanel1 As TCAdmin.SDK.Web.UI.XmlHttpPanel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Private _task As Task

        ''' <summary>The task's status, for the pop-up's script.</summary>
        Protected ReadOnly Property Message_TaskStatus As String
            Get
                Return HttpUtility.JavaScriptStringEncode(If(_task Is Nothing, String.Empty, _task.Status.ToString()))
            End Get
        End Property

        Protected ReadOnly Property Message_TaskInfo As String
            Get
                Return HttpUtility.JavaScriptStringEncode("Task Information")
            End Get
        End Property

        Protected ReadOnly Property Message_TaskInfoHtml As String
            Get
                If _task Is Nothing Then Return String.Empty
                Return HttpUtility.JavaScriptStringEncode(String.Format(CultureInfo.CurrentCulture, "Task: {0}<br />Scheduled: {1:G}<br />Status: {2}",
                    HttpUtility.HtmlEncode(_task.Name), _task.FilterTime, _task.Status))
            End Get
        End Property

        ''' <summary>
        ''' The timer's browser-side script needs the script manager of the SDK's master page, which the
        ''' stand-in master has not: the timer is taken out, and while the task runs the page reloads
        ''' itself at the timer's interval.
        ''' </summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.Controls.Remove(Me.Timer1)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim id As Integer
            If Integer.TryParse(Me.Request.QueryString("taskid"), id) Then _task = ObjectBase.GetById(Of Task)(id)
        End Sub

        Private Sub ButtonStart_Click(sender As Object, e As EventArgs) Handles ButtonStart.Click
            If _task Is Nothing OrElse _task.Status <> TaskStatus.NotExecuted Then Return
            Dim task As Task = _task
            Threading.Tasks.Task.Run(Sub() task.Execute())
            _task.Status = TaskStatus.Executing
        End Sub

        Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
            If _task IsNot Nothing Then _task.Cancel()
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _task Is Nothing Then
                Me.Message1.ShowError("The task does not exist.")
                Me.PanelStepProgress.Visible = False
                Return
            End If
            Dim steps As List(Of TaskStep) = _task.GetSteps()
            Dim current As TaskStep = If(steps.Find(Function(s) s.Status = TaskStatus.Executing), steps.LastOrDefault(Function(s) s.Status <> TaskStatus.NotExecuted))
            If current Is Nothing Then current = steps.FirstOrDefault()
            Me.LabelTaskName.Text = HttpUtility.HtmlEncode(_task.Name)
            Me.HyperLinkMoreInfo.NavigateUrl = "~/Interface/TaskScheduler/TaskLog.aspx?taskid=" & _task.Id
            Me.HyperLinkMoreInfo.Target = "_blank"
            If current IsNot Nothing Then
                Me.LabelStep.Text = "Step:"
                Me.LabelStepName.Text = HttpUtility.HtmlEncode(current.Name)
                Me.LabelStepCount.Text = String.Format(CultureInfo.CurrentCulture, "({0} of {1})", current.StepNumber, steps.Count)
                Me.LabelStepAction.Text = HttpUtility.HtmlEncode(current.CurrentAction)
                Me.LabelStepProgressPercent.Text = current.Progress & "%"
                Me.ProgressBarStep.Value = current.Progress
            Else
                Me.PanelStepProgress.Visible = False
            End If
            Dim running As Boolean = _task.Status = TaskStatus.NotExecuted OrElse _task.Status = TaskStatus.Executing
            Me.ButtonStart.Visible = _task.Status = TaskStatus.NotExecuted
            Me.ButtonCancel.Visible = running
            If running AndAlso Me.Page.Header IsNot Nothing Then
                Me.Page.Header.Controls.Add(New System.Web.UI.HtmlControls.HtmlMeta With {.HttpEquiv = "refresh", .Content = (Me.Timer1.Interval \ 1000).ToString(CultureInfo.InvariantCulture)})
            End If
            Me.HiddenFieldInitialStatus.Value = _task.Status.ToString()
            Select Case _task.Status
                Case TaskStatus.Completed
                    Me.Message1.ShowInformation("The task has completed.")
                Case TaskStatus.Canceled
                    Me.Message1.ShowInformation("The task has been canceled.")
                Case TaskStatus.Error
                    Me.Message1.ShowError("The task has failed.")
                Case TaskStatus.Executing
                    Me.Message1.ShowInformation("The task is running.")
                Case Else
                    Me.Message1.ShowInformation("The task has not been executed.")
            End Select
        End Sub
    End Class
End Namespace
