Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the updates list (~/Interface/GameHosting/UserControls/GameUpdates.ascx): the
    ''' updates of the game of ?gameid=.
    ''' </summary>
    Public Class GameUpdates1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameUpdates As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ShowGameItems(Me.GridGameUpdates, "~/Interface/GameHosting/EditGameUpdate.aspx?gameid={0}&updateid={1}")
        End Sub
    End Class
End Namespace
