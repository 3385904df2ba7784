Imports System.Web.UI
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the verify/repair game accounts tool of the game tools, and the settings of the
    ''' recurring action "Verify Game Accounts" (~/Interface/GameHosting/UserControls/ProcessVerifyGameAccounts.ascx):
    ''' the server whose services' game accounts are verified, and whether their Run As user and
    ''' Windows Firewall rules are updated. Each service is stopped while its account is verified and
    ''' started again when it was running (Run); this machine keeps no game accounts, users or firewall
    ''' rules for the services, so the rest is recorded in the step's log only.
    ''' </summary>
    Public Class ProcessVerifyGameAccounts
        Inherits Global.Web.Base.ActionSettings

        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Global.Web.Base.ServerSelection
        Protected WithEvents CheckBoxUpdateRunAs As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUpdateWindowsFirewall As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelInformation As TCAdmin.SDK.Web.UI.Label

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessVerifyGameAccounts.ascx"

        ''' <summary>The servers (the host may keep no view state for this control, so they are listed on every request).</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.Servers1.DropDownList.Items.Count = 0 Then Me.Servers1.DataBind()
        End Sub

        Protected Overrides Function Fields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {
                {"ServerId", Me.Servers1.DropDownList}, {"UpdateRunAs", CheckBoxUpdateRunAs}, {"UpdateWindowsFirewall", CheckBoxUpdateWindowsFirewall}}
        End Function

        ''' <summary>A step a service of the server chosen, with the settings.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            If String.IsNullOrEmpty(Me.Servers1.SelectedValue) Then Return "Select the server."
            For Each service As Service In ObjectBase.GetList(Of Service)().FindAll(Function(s) s.ServerId.ToString() = Me.Servers1.SelectedValue)
                steps.Add(New TaskStep With {.Name = "Verify " & service.GameShortNameAndConnectionInfo, .ActionType = Kind, .ServerId = service.ServerId, .Arguments = Me.Arguments & "&serviceid=" & service.Id})
            Next
            Return Nothing
        End Function

        ''' <summary>A verify step: its service (a recurring action's: each service of its server) stopped, its account recorded as verified, and started again when it was running.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(If(taskStep.Arguments, String.Empty))
            Dim services As List(Of Service) = If(settings("serviceid") Is Nothing,
                ObjectBase.GetList(Of Service)().FindAll(Function(s) s.ServerId.ToString() = settings("ServerId")),
                New List(Of Service) From {ServiceTaskDetails.StepService(taskStep, Nothing)})
            Dim asked As String = "game account" & If(settings("UpdateRunAs") = Boolean.TrueString, ", Run As user", String.Empty) & If(settings("UpdateWindowsFirewall") = Boolean.TrueString, ", Windows Firewall rule", String.Empty)
            For Each service As Service In services
                Dim running As Boolean = service.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
                If running Then service.Stop()
                taskStep.AppendLog(service.GameShortNameAndConnectionInfo & ": recorded only: this machine keeps no " & asked & " for the service to verify or repair.")
                If running Then service.Start()
            Next
        End Sub
    End Class
End Namespace
