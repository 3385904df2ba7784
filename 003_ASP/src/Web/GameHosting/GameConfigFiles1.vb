Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's config files list (~/Interface/GameHosting/UserControls/GameConfigFiles.ascx):
    ''' the config files of the game of ?gameid=; New adds one, a row opens it.
    ''' </summary>
    Public Class GameConfigFiles1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridConfigFiles As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim gameId As Integer
            Integer.TryParse(Me.Request.QueryString("gameid"), gameId)
            Me.GridConfigFiles.Filter = Function(o) DirectCast(o, GameConfigFile).GameId = gameId
            Me.GridConfigFiles.AddNewUrl = "~/Interface/GameHosting/CreateGameConfigFile.aspx?gameid=$[gameid]"
            Me.GridConfigFiles.OnRowClickUrl = "~/Interface/GameHosting/EditGameConfigFile.aspx?gameid=" & gameId & "&configfileid={0}"
        End Sub
    End Class
End Namespace
