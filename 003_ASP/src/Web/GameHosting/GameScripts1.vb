Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the scripts list (~/Interface/GameHosting/UserControls/GameScripts.ascx): the
    ''' scripts of the game of ?gameid=; New makes one, a row edits it.
    ''' </summary>
    Public Class GameScripts1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameScripts As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridGameScripts.AddNewUrl = "~/Interface/GameHosting/CreateGameScript.aspx?gameid=$[gameid]"
            ShowGameItems(Me.GridGameScripts, "~/Interface/GameHosting/EditGameScript.aspx?gameid={0}&scriptid={1}")
        End Sub
    End Class
End Namespace
