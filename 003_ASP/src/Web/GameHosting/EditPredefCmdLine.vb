Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the form of a game's predefined command line (~/Interface/GameHosting/UserControls/EditPredefCmdLine.ascx),
    ''' the edit form of the game form's Predefined Commandlines grid: it shows the command line of its
    ''' grid row (none: a new one of the game of ?gameid=); Apply saves it with the game and Delete
    ''' deletes it.
    ''' </summary>
    Public Class EditPredefCmdLine
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCmdLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCmdLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        ''' <summary>The command line of the grid row the form edits; Nothing for a new one.</summary>
        Private ReadOnly Property CommandLine As PredefinedCommandLine
            Get
                Return TryCast(DirectCast(Me.NamingContainer, Telerik.Web.UI.GridDataItem).DataItem, PredefinedCommandLine)
            End Get
        End Property

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim line As PredefinedCommandLine = Me.CommandLine
            Me.ButtonDelete.Visible = line IsNot Nothing
            If line Is Nothing Then Return
            Me.TextDescription.Text = line.Description
            Me.TextBoxCmdLine.Text = line.CommandLine
        End Sub

        Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
            Dim line As PredefinedCommandLine = Me.CommandLine
            If line Is Nothing Then
                Dim game As Game = Game.GetSelectedGame()
                If game Is Nothing Then Return
                line = New PredefinedCommandLine With {.GameId = game.Id}
            End If
            line.Description = Me.TextDescription.Text.Trim()
            line.CommandLine = Me.TextBoxCmdLine.Text.Trim()
            line.Save()
        End Sub

        Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
            If Me.CommandLine IsNot Nothing Then Me.CommandLine.Delete()
        End Sub
    End Class
End Namespace
