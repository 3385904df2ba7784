Imports System.Collections.Specialized
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the script task form (~/Interface/GameHosting/UserControls/ServiceScriptTaskDetails.ascx)
    ''' on the create and edit script task pages: when the game's script of ?scriptid= (kept with the
    ''' task) runs on the service, and what to do when players are connected. The scheduler runs it
    ''' through Run: the script runs in the service's folder, its output in the service's console log;
    ''' a script that stops the service stops it while it runs.
    ''' </summary>
    Public Class ServiceScriptTaskDetails
        Inherits ServiceTaskDetails

        Protected WithEvents TabScriptParameters As Telerik.Web.UI.RadTab
        Protected WithEvents LabelScriptName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelScriptNameDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelRConPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRConPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRRConPassword As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelConsoleCommand As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxConsoleCommand As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRConsoleCommand As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents FormViewer1 As Global.Web.Base.FormViewer
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewScriptParameters As Telerik.Web.UI.RadPageView
        Protected WithEvents RadioButtonForceExecution As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSkipExecution As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents CheckBoxSteamUpdateIfNewVersionAvailable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRSteamUpdateIfNewVersionAvailable As System.Web.UI.HtmlControls.HtmlTableRow

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ServiceScriptTaskDetails.ascx"

        Private _script As GameScript

        Public Sub New()
            MyBase.New(Kind)
        End Sub

        ''' <summary>The script: ?scriptid= for a new task, the one kept with a task edited; a script of the service's game.</summary>
        Protected Overrides Function FindSettings() As Boolean
            Dim id As Integer
            If Me.NewMode Then
                Integer.TryParse(Me.Request.QueryString("scriptid"), id)
            Else
                Dim action As RecurringTaskAction = Me.Item.GetActions().Find(Function(a) a.ActionType = Kind)
                id = CInt(If(System.Web.HttpUtility.ParseQueryString(If(action.Arguments, String.Empty))("scriptid"), "0"))
            End If
            _script = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameScript)(id)
            If _script Is Nothing OrElse _script.GameId <> Me.TaskService.GameId Then Return False
            Me.LabelScriptNameDisplay.Text = System.Web.HttpUtility.HtmlEncode(If(String.IsNullOrEmpty(_script.Name), _script.Description, _script.Name))
            Return True
        End Function

        Protected Overrides Sub ShowSettings(settings As NameValueCollection)
            Me.RadioButtonWaitEmpty.Checked = settings("players") = "wait"
            Me.RadioButtonSkipExecution.Checked = settings("players") = "skip"
            Me.RadioButtonForceExecution.Checked = Not (Me.RadioButtonWaitEmpty.Checked OrElse Me.RadioButtonSkipExecution.Checked)
        End Sub

        Protected Overrides Sub SaveSettings(settings As NameValueCollection)
            settings("scriptid") = _script.Id.ToString()
            settings("players") = If(Me.RadioButtonWaitEmpty.Checked, "wait", If(Me.RadioButtonSkipExecution.Checked, "skip", "force"))
        End Sub

        ''' <summary>A due script task: the script runs in the service's folder by its server's monitor, the service's variables put in.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As NameValueCollection = Nothing
            Dim service As Service = StepService(taskStep, settings)
            Dim script As GameScript = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameScript)(CInt(If(settings("scriptid"), "0")))
            If script Is Nothing Then Throw New InvalidOperationException("The script of the task does not exist.")
            Dim wasRunning As Boolean = service.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            If script.StopService AndAlso wasRunning Then service.Stop()
            Dim exitCode As Integer = service.Server.GetMonitor().RunScript(service.ReplaceVariables(script.ScriptContents, Nothing), service.RootDirectory, service.ConsoleLogFile)
            If script.StopService AndAlso wasRunning Then service.Start()
            taskStep.AppendLog(String.Format("{0}: {1} ran (exit code {2}).", service.Name, script.Description, exitCode))
            If exitCode <> 0 AndAlso Not script.IgnoreExecutionErrors Then Throw New InvalidOperationException(String.Format("The script ended with exit code {0}.", exitCode))
        End Sub
    End Class
End Namespace
