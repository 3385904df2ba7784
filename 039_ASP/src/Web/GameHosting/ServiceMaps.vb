Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceMaps.aspx: the ServiceMaps1 control offers the map packs of the game of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceMaps
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceMaps1 As Global.Web.GameHosting.ServiceMaps1
    End Class
End Namespace
