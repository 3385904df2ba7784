Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameUpdate.aspx: the GameUpdateDetails1 form makes a new update of the game of ?gameid=.
    ''' </summary>
    Public Class CreateGameUpdate
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameUpdateDetails1 As Global.Web.GameHosting.GameUpdateDetails
    End Class
End Namespace
