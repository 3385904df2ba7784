Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceGameSwitcher.aspx: the ServiceGameSwitcher1 control switches the service of ?serviceid= to another game.
    ''' </summary>
    Public Class ServiceGameSwitcher
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceGameSwitcher1 As Global.ServiceGameSwitcher1
    End Class
End Namespace
