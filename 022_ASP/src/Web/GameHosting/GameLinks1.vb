Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the links list (~/Interface/GameHosting/UserControls/GameLinks.ascx): the links of
    ''' the game of ?gameid=.
    ''' </summary>
    Public Class GameLinks1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameLinks As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ShowGameItems(Me.GridGameLinks, "~/Interface/GameHosting/EditGameLink.aspx?gameid={0}&linkid={1}")
        End Sub
    End Class
End Namespace
