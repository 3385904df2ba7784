Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceExecuteScript.aspx: the ServiceExecuteScript1 control runs a script on the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceExecuteScript1
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceExecuteScript1 As Global.Web.GameHosting.ServiceExecuteScript
    End Class
End Namespace
