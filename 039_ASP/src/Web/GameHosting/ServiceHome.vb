Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceHome.aspx: the ServiceInformation1 control shows the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceHome
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceInformation1 As Global.Web.GameHosting.ServiceInformation
    End Class
End Namespace
