Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGame.aspx: the GameDetails1 form makes a new game.
    ''' </summary>
    Public Class CreateGame
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameDetails1 As Global.Web.GameHosting.GameDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.GameDetails1.NewGameMode = True
        End Sub
    End Class
End Namespace
