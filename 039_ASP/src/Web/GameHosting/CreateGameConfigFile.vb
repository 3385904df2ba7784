Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameConfigFile.aspx?gameid=: the
    ''' GameConfigFileDetails1 form makes a new config file of the game.
    ''' </summary>
    Public Class CreateGameConfigFile
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameConfigFileDetails1 As GameConfigFileDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.GameConfigFileDetails1.NewConfigFileMode = True
        End Sub
    End Class
End Namespace
