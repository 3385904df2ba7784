Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceSettings.aspx: the ServiceSettings1 game form, in its service mode, holds the settings of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceSettings
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceSettings1 As Global.Web.GameHosting.GameDetails
    End Class
End Namespace
