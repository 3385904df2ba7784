Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceReinstall.aspx: the ServiceReinstall1 control reinstalls the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceReinstall
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceReinstall1 As Global.Web.GameHosting.ServiceReinstall1
    End Class
End Namespace
