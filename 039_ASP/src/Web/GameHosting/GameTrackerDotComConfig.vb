Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameTrackerDotComConfig.aspx: the GameTrackerDotComConfig1
    ''' control holds the game-tracker settings of the game of ?gameid=.
    ''' </summary>
    Public Class GameTrackerDotComConfig
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameTrackerDotComConfig1 As Global.Web.GameHosting.GameTrackerDotComConfig1
    End Class
End Namespace
