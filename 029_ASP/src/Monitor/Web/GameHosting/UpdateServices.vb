Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/UpdateServices.aspx, which a server's monitor calls to
    ''' install an update of a game (?updateid=) on the game's services of that server (or only on the
    ''' one of ?serviceid=): the update's file for the server's operating system, a file of the server,
    ''' is extracted (a zip archive) or copied into each service's folder at the update's extract path.
    ''' A request from an address that is no server's is refused; an update whose file is not on the
    ''' server is refused.
    ''' </summary>
    Public Class UpdateServices
        Inherits ServiceMonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Response.ContentType = "text/plain"
            Dim updateId As Integer
            Integer.TryParse(Me.Request.QueryString("updateid"), updateId)
            Dim update As GameUpdate = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameUpdate)(updateId)
            If update Is Nothing Then Refuse(404, "No such update.")
            Dim services As List(Of Service)
            If String.IsNullOrEmpty(Me.Request.QueryString("serviceid")) Then
                services = TCAdmin.SDK.Objects.ObjectBase.GetList(Of Service)().FindAll(Function(s) s.GameId = update.GameId AndAlso IsFromServer(s.Server))
                If services.Count = 0 AndAlso Not TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.SDK.Objects.Server)().Exists(AddressOf IsFromServer) Then
                    Refuse(403, "Only a server's monitor may ask this.")
                End If
            Else
                services = New List(Of Service) From {GetRequestedService()}
                If services(0).GameId <> update.GameId Then Refuse(404, "The update is not of the service's game.")
            End If
            For Each service As Service In services
                Dim monitor As TCAdmin.SDK.ServerMonitor = service.Server.GetMonitor()
                Dim file As String = If(service.Server.OperatingSystem = TCAdmin.SDK.Resources.Objects.OperatingSystem.Windows, update.WindowsFile, update.LinuxFile)
                If String.IsNullOrEmpty(file) OrElse Not monitor.FileExists(file) Then Refuse(String.Format("The update's file {0} is not on the server {1}.", file, service.Server.Name))
                Dim folder As String = service.GetPath(update.ExtractPath)
                If file.EndsWith(".zip", StringComparison.OrdinalIgnoreCase) Then
                    monitor.ExtractArchive(file, folder)
                Else
                    monitor.CopyFile(file, monitor.Combine(folder, file.Substring(file.LastIndexOfAny({"/"c, "\"c}) + 1)))
                End If
                Report(service, String.Format("The update {0} was installed.", update.Name))
            Next
        End Sub
    End Class
End Namespace
