Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the mods list (~/Interface/GameHosting/UserControls/GameMods.ascx): the mods of
    ''' the game of ?gameid=.
    ''' </summary>
    Public Class GameMods1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameMods As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ShowGameItems(Me.GridGameMods, "~/Interface/GameHosting/EditGameMod.aspx?gameid={0}&modid={1}")
        End Sub
    End Class
End Namespace
