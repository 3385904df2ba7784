Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceCmdLine.aspx: the ServiceCmdLine1 control shows the command lines of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceCmdLine
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceCmdLine1 As Global.Web.GameHosting.ServiceCmdLine1
    End Class
End Namespace
