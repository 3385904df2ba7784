Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceMove.aspx: the ServiceMove1 control moves the service of ?serviceid= to another server.
    ''' </summary>
    Public Class ServiceMove1
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceMove1 As Global.Web.GameHosting.ServiceMove
    End Class
End Namespace
