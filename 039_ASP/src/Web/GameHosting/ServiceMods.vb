Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceMods.aspx: the ServiceMods1 control lists the mods of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceMods
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceMods1 As Global.Web.GameHosting.ServiceMods1
    End Class
End Namespace
