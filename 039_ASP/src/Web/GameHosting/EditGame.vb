Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGame.aspx: the GameDetails1 form edits the game of ?gameid=.
    ''' </summary>
    Public Class EditGame
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameDetails1 As Global.Web.GameHosting.GameDetails
    End Class
End Namespace
