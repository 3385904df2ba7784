Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameServers.aspx: the GameServers1 grid lists every game service.
    ''' </summary>
    Public Class GameServers
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameServers1 As Global.Web.GameHosting.GameServers1
    End Class
End Namespace
