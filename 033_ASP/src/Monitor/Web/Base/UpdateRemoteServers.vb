Imports TCAdmin.SDK.Objects

Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/UpdateRemoteServers.aspx (an asynchronous page with a long time-out, for
    ''' updates take long): brings the monitor of each enabled server other than the master to the
    ''' version of the program running here, and answers with a line a server as it goes.
    ''' </summary>
    Public Class UpdateRemoteServers
        Inherits MonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Response.ContentType = "text/plain"
            Dim version As Version = GetType(TCAdmin.SDK.ServerMonitor).Assembly.GetName().Version
            For Each server As Server In ObjectBase.GetList(Of Server)().FindAll(Function(s) s.Enabled AndAlso Not s.IsMaster)
                server.GetMonitor().Update(version)
                Me.Response.Write(String.Format("Updated {0} to {1}" & vbLf, server.Name, version))
                Me.Response.Flush()
            Next
        End Sub
    End Class
End Namespace
