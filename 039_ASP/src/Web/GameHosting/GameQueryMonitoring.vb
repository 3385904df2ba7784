Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameQueryMonitoring.aspx: the GameQueryMonitoring1
    ''' control holds the query monitoring settings of the game of ?gameid=.
    ''' </summary>
    Public Class GameQueryMonitoring
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameQueryMonitoring1 As Global.Web.GameHosting.GameQueryMonitoring1
    End Class
End Namespace
