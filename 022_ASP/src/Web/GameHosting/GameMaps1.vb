Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the map packs list (~/Interface/GameHosting/UserControls/GameMaps.ascx): the map
    ''' packs of the game of ?gameid=.
    ''' </summary>
    Public Class GameMaps1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameMaps As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ShowGameItems(Me.GridGameMaps, "~/Interface/GameHosting/EditGameMap.aspx?gameid={0}&mpackid={1}")
        End Sub
    End Class
End Namespace
