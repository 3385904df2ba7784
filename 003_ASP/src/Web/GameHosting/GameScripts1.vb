Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the scripts list (~/Interface/GameHosting/UserControls/GameScripts.ascx): the
    ''' scripts of the game of ?gameid=; a row edits its script (the page's icons lead to the create page).
    ''' </summary>
    Public Class GameScripts1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameScripts As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ShowGameItems(Me.GridGameScripts, "~/Interface/GameHosting/EditGameScript.aspx?gameid={0}&scriptid={1}")
        End Sub
    End Class
End Namespace
