Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceWebConsole.aspx: the ServiceWebConsole control shows the console of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceWebConsole
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceWebConsole As Global.Web.GameHosting.ServiceWebConsole1
    End Class
End Namespace
