Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's BukGet settings (~/Interface/GameHosting/UserControls/GameBukGetConfig.ascx):
    ''' whether the game's services offer BukGet's plug-ins, the folder they go in and the server
    ''' type asked for, kept with the game of ?gameid= (BukGet itself can't be had here).
    ''' </summary>
    Public Class GameBukGetConfig
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents CheckBoxEnable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelPluginsPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPluginsPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelServerType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServerType As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PanelGeneralContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _game As Game

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _game = Game.GetSelectedGame()
            Me.PanelContainer.Visible = _game IsNot Nothing
            If _game Is Nothing OrElse Me.IsPostBack Then Return
            Me.CheckBoxEnable.Checked = _game.BukGetEnabled
            Me.TextBoxPluginsPath.Text = _game.BukGetPluginsPath
            Me.TextBoxServerType.Text = _game.BukGetServerType
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _game Is Nothing OrElse e.Item.Value <> "save" Then Return
            _game.BukGetEnabled = Me.CheckBoxEnable.Checked
            _game.BukGetPluginsPath = Me.TextBoxPluginsPath.Text.Trim()
            _game.BukGetServerType = Me.TextBoxServerType.Text.Trim()
            _game.Save()
            Me.TabToolBar1.ShowInformation("The BukGet settings have been saved.")
        End Sub
    End Class
End Namespace
