Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the keys list (~/Interface/GameHosting/UserControls/GameKeys.ascx): the keys of
    ''' the game of ?gameid=. The import panel (of a game that is there) adds many keys at once (one a line), with the server,
    ''' hide and reusable settings it gives.
    ''' </summary>
    Public Class GameKeys1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameKeys As Global.Web.Base.Grid
        Protected WithEvents LabelKeys As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxKeys As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Global.Web.Base.ServerSelection
        Protected WithEvents CheckBoxHide As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReusable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LinkButtonImport As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PanelImport As TCAdmin.SDK.Web.UI.Panel

        Private _gameId As Integer

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Integer.TryParse(Me.Request.QueryString("gameid"), _gameId)
            ShowGameItems(Me.GridGameKeys, "~/Interface/GameHosting/EditGameKey.aspx?gameid={0}&gamekey={1}")
            Me.PanelImport.Visible = Me.GridGameKeys.CanAddNew
        End Sub

        Private Sub LinkButtonImport_Click(sender As Object, e As EventArgs) Handles LinkButtonImport.Click
            If Not Me.PanelImport.Visible Then Return
            For Each line As String In Me.TextBoxKeys.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                If line.Trim().Length = 0 Then Continue For
                Dim key As New GameKey With {.GameId = _gameId, .Key = line.Trim(), .ServerId = CInt(Val(Me.Servers1.SelectedValue)),
                    .Hide = Me.CheckBoxHide.Checked, .Reusable = Me.CheckBoxReusable.Checked}
                key.Save()
            Next
            Me.TextBoxKeys.Text = String.Empty
        End Sub
    End Class
End Namespace
