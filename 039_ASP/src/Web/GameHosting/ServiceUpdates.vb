Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceUpdates.aspx: the ServiceUpdates1 control lists the updates of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceUpdates
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceUpdates1 As Global.Web.GameHosting.ServiceUpdates1
    End Class
End Namespace
