Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/ExecuteCustomScript.aspx, which a server's monitor calls to
    ''' run a custom script of a service's game on the service (?serviceid=&amp;scriptid=): the script,
    ''' with the service's variables put in, runs in the service's folder through the monitor, its
    ''' output going to the service's console log; a script that stops the service stops it first and
    ''' starts it again after when it was running. Only shell scripts run on these servers.
    ''' </summary>
    Public Class ExecuteCustomScript
        Inherits ServiceMonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = GetRequestedService()
            Dim scriptId As Integer
            Integer.TryParse(Me.Request.QueryString("scriptid"), scriptId)
            Dim script As GameScript = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameScript)(scriptId)
            If script Is Nothing OrElse script.GameId <> service.GameId Then Refuse(404, "The service's game has no such script.")
            If script.ScriptEngine <> "Shell" Then Refuse(String.Format("The {0} script engine does not run on this server.", script.ScriptEngine))
            Dim running As Boolean = service.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            If script.StopService AndAlso running Then service.Stop()
            Dim monitor As TCAdmin.SDK.ServerMonitor = service.Server.GetMonitor()
            Dim exitCode As Integer = monitor.RunScript(service.ReplaceVariables(script.ScriptContents, Nothing), service.RootDirectory, service.ConsoleLogFile)
            Report(service, String.Format("The script {0} ended with exit code {1}.", script.Description, exitCode))
            If script.StopService AndAlso running Then service.Start()
        End Sub
    End Class
End Namespace
