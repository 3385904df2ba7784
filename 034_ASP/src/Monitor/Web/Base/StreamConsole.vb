Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/FileSystem/StreamConsole.aspx, the output frame of a service's web
    ''' console: the console output of the service of ?serviceid= (what its executable wrote to its
    ''' console log, read through the monitor of its server) as plain text, read again every few
    ''' seconds; for the service's owner or an administrator.
    ''' </summary>
    Public Class StreamConsole
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            Me.Theme = Nothing
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            If service Is Nothing OrElse service.Server Is Nothing Then Throw New System.Web.HttpException(404, "No such service.")
            Dim user As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If user.UserType <> TCAdmin.SDK.Resources.Objects.UserType.Admin AndAlso user.Id <> service.UserId Then Throw New System.Web.HttpException(403, "The service is not yours.")
            Me.Response.ContentType = "text/plain"
            Me.Response.AddHeader("Refresh", "5")
            Me.Response.Write(service.GetConsoleOutput())
            Me.Response.End()
        End Sub
    End Class
End Namespace
