Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceQueryStatus.aspx: the ServiceQueryStatus1
    ''' control queries the game service of ?serviceid= and shows its answer.
    ''' </summary>
    Public Class ServiceQueryStatus
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceQueryStatus1 As Global.Web.GameHosting.ServiceQueryStatus1
    End Class
End Namespace
