Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the games list (~/Interface/GameHosting/UserControls/Games.ascx): every game
    ''' of the store; a row leads to the game's form, New to the guide that creates a game, Import to
    ''' the game import dialog.
    ''' </summary>
    Public Class Games1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGames As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Controls.Add(New TCAdmin.SDK.Web.UI.HyperLink With {.ID = "HyperLinkImport", .Text = "Import", .NavigateUrl = "~/Interface/GameHosting/GameImportDialog.aspx"})
        End Sub
    End Class
End Namespace
