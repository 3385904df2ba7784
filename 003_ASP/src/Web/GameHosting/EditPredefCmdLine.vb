Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the form of a game's predefined command line (~/Interface/GameHosting/UserControls/EditPredefCmdLine.ascx),
    ''' the edit form of the game form's Predefined Commandlines grid: it shows the command line of its
    ''' grid row (none: a new one of the game of ?gameid=); Apply saves it with the game and Delete
    ''' deletes it.
    ''' </summary>
    Public Class EditPredefCmdLine
        Inherits GridEditForm(Of PredefinedCommandLine)

        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCmdLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCmdLine As TCAdmin.SDK.Web.UI.TextBox

        Protected Overrides Function NewItem() As PredefinedCommandLine
            Dim game As Game = Game.GetSelectedGame()
            Return If(game Is Nothing, Nothing, New PredefinedCommandLine With {.GameId = game.Id})
        End Function

        Protected Overrides Sub ShowItem(line As PredefinedCommandLine)
            Me.TextDescription.Text = line.Description
            Me.TextBoxCmdLine.Text = line.CommandLine
        End Sub

        Protected Overrides Sub SaveItem(line As PredefinedCommandLine)
            line.Description = Me.TextDescription.Text.Trim()
            line.CommandLine = Me.TextBoxCmdLine.Text.Trim()
            line.Save()
        End Sub
    End Class
End Namespace
