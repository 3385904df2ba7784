Imports System.Collections.Specialized
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the restart task form (~/Interface/GameHosting/UserControls/RestartServiceTaskDetails.ascx)
    ''' on the create and edit restart task pages: when the service is restarted (or started, or
    ''' stopped: the action), with which of its game's command lines, and what to do when players are
    ''' connected. The scheduler runs it through Run.
    ''' </summary>
    Public Class RestartServiceTaskDetails
        Inherits ServiceTaskDetails

        Protected WithEvents LabelAction As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListAction As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCommandLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListCommandLines As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents RadioButtonForceRestart As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSkipRestart As TCAdmin.SDK.Web.UI.RadioButton

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/RestartServiceTaskDetails.ascx"

        Public Sub New()
            MyBase.New(Kind)
        End Sub

        ''' <summary>The game's command lines: its default one, and its private one where it has one.</summary>
        Protected Overrides Function FindSettings() As Boolean
            Dim game As Game = Me.TaskService.Game
            If Me.DropDownListCommandLines.Items.Count = 0 AndAlso game IsNot Nothing Then
                Me.DropDownListCommandLines.Items.Add(New System.Web.UI.WebControls.ListItem("Default", "default"))
                If Not String.IsNullOrEmpty(game.PrivateCommandLine) Then Me.DropDownListCommandLines.Items.Add(New System.Web.UI.WebControls.ListItem("Private", "private"))
            End If
            Return True
        End Function

        Protected Overrides Sub ShowSettings(settings As NameValueCollection)
            If settings("action") IsNot Nothing Then Me.DropDownListAction.SelectedValue = settings("action")
            If Me.DropDownListCommandLines.Items.FindByValue(If(settings("commandline"), String.Empty)) IsNot Nothing Then Me.DropDownListCommandLines.SelectedValue = settings("commandline")
            Me.RadioButtonWaitEmpty.Checked = settings("players") = "wait"
            Me.RadioButtonSkipRestart.Checked = settings("players") = "skip"
            Me.RadioButtonForceRestart.Checked = Not (Me.RadioButtonWaitEmpty.Checked OrElse Me.RadioButtonSkipRestart.Checked)
        End Sub

        Protected Overrides Sub SaveSettings(settings As NameValueCollection)
            settings("action") = Me.DropDownListAction.SelectedValue
            settings("commandline") = Me.DropDownListCommandLines.SelectedValue
            settings("players") = If(Me.RadioButtonWaitEmpty.Checked, "wait", If(Me.RadioButtonSkipRestart.Checked, "skip", "force"))
        End Sub

        ''' <summary>A due restart task: the service restarted (started, stopped) by its server's monitor, with the command line chosen.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As NameValueCollection = Nothing
            Dim service As Service = StepService(taskStep, settings)
            If settings("commandline") IsNot Nothing AndAlso service.Private <> (settings("commandline") = "private") Then
                service.Private = settings("commandline") = "private"
                service.Save()
            End If
            Select Case settings("action")
                Case "start"
                    service.Start()
                Case "stop"
                    service.Stop()
                Case Else
                    service.Restart()
            End Select
            taskStep.AppendLog(String.Format("{0}: {1} ({2}).", service.Name, If(settings("action"), "restart"), service.Status))
        End Sub
    End Class
End Namespace
