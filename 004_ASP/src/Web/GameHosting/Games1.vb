Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the games list (~/Interface/GameHosting/UserControls/Games.ascx): every game
    ''' of the store; a row leads to the game's form, New to the guide that creates a game.
    ''' </summary>
    Public Class Games1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGames As Global.Web.Base.Grid
    End Class
End Namespace
