Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameMod.aspx: the GameModDetails1 form makes a new mod of the game of ?gameid=.
    ''' </summary>
    Public Class CreateMod
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameModDetails1 As Global.Web.GameHosting.GameModDetails
    End Class
End Namespace
