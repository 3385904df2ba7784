Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' The base of the public game-hosting pages that a server's monitor calls for a service of that
    ''' server (?serviceid=): open without signing in, as the monitor calls them, but only from the
    ''' address of the service's server (else 403); a service that is not there answers 404. The answer
    ''' is plain text, a line a step.
    ''' </summary>
    Public MustInherit Class ServiceMonitorPage
        Inherits Global.Monitor.Web.Base.MonitorPage

        ''' <summary>Whether the request comes from the address of the server.</summary>
        Protected Function IsFromServer(server As TCAdmin.SDK.Objects.Server) As Boolean
            Return server IsNot Nothing AndAlso server.PrimaryIp = Me.Request.UserHostAddress
        End Function

        ''' <summary>The service of ?serviceid=, when the request comes from its server.</summary>
        Protected Function GetRequestedService() As Service
            Me.Response.ContentType = "text/plain"
            Dim service As Service = Service.GetSelectedService()
            If service Is Nothing OrElse service.Game Is Nothing Then Refuse(404, "No such service.")
            If Not IsFromServer(service.Server) Then Refuse(403, "Only the monitor of the service's server may ask this.")
            Return service
        End Function

        ''' <summary>Ends the request with the status (400 unless given) and the reason given as its answer.</summary>
        Protected Sub Refuse(reason As String)
            Refuse(400, reason)
        End Sub

        Protected Sub Refuse(status As Integer, reason As String)
            Me.Response.Clear()
            Me.Response.ContentType = "text/plain"
            Me.Response.StatusCode = status
            Me.Response.Write(reason)
            Me.Response.End()
        End Sub

        ''' <summary>Writes a line to the answer and to the service's console log (which the log viewer shows).</summary>
        Protected Sub Report(service As Service, line As String)
            Dim monitor As TCAdmin.SDK.ServerMonitor = service.Server.GetMonitor()
            monitor.WriteFile(service.ConsoleLogFile, monitor.ReadFile(service.ConsoleLogFile) & line & vbLf)
            Me.Response.Write(line & vbLf)
        End Sub
    End Class
End Namespace
