Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceWebConsoleInput.aspx: the ServiceWebConsoleInput1 control takes a command for the console of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceWebConsoleInput
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceWebConsoleInput1 As Global.Web.GameHosting.ServiceWebConsoleInput1
    End Class
End Namespace
