Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceBukGet.aspx: the ServiceBukGet1 control lists BukGet's plug-ins for the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceBukGet
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceBukGet1 As Global.Web.GameHosting.ServiceBukkitDevApi
    End Class
End Namespace
