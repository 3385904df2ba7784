Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/FileSystem/StreamConsole.aspx, the output frame of a service's web
    ''' console: the console output of the service of ?serviceid= (what its executable wrote to its
    ''' console log, read through the monitor of its server) as plain text, read again every few
    ''' seconds; for those who may open the service (Service.CheckAccess).
    ''' </summary>
    Public Class StreamConsole
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            Me.Theme = Nothing
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ' Another user's service answers 403 (Service.GetSelectedService); none, or one without its server, 404.
            Dim service As Service = Service.GetSelectedService()
            Me.Response.ContentType = "text/plain"
            If service Is Nothing OrElse service.Server Is Nothing Then
                Me.Response.StatusCode = 404
                Me.Response.Write("No such service.")
                Me.Response.End()
            End If
            Me.Response.AddHeader("Refresh", "5")
            Me.Response.Write(service.GetConsoleOutput())
            Me.Response.End()
        End Sub
    End Class
End Namespace
