Imports TCAdmin.GameHosting.SDK.Downloads
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the Steam game downloader tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessSteamGameDownloader.ascx): downloads a game's files
    ''' through Steam to a server, into the game's folder (its short name) in the server's game files
    ''' path, in one step (Run) through the Steam download stand-in, which downloads nothing and says so
    ''' in the step's log.
    ''' </summary>
    Public Class ProcessSteamGameDownloader
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Web.Base.ServerSelection
        Protected WithEvents LabelSteamUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSteamPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSteamGuardCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamGuardCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonRequestSteamGuardCode As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderSteamLogin As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelInformation As TCAdmin.SDK.Web.UI.Label

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessSteamGameDownloader.ascx"

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ProcessBatchSteamUpdate.SteamGames(Me.DropDownListGame, Me.PlaceHolderSteamLogin, Me.TextBoxSteamUser, Me.ViewState, Me.Servers1)
        End Sub

        ''' <summary>One step on the server chosen, with the game and the Steam user.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            Dim game As Game = ObjectBase.GetById(Of Game)(CInt(Val(Me.DropDownListGame.SelectedValue)))
            Dim server As Server = ObjectBase.GetById(Of Server)(CInt(Val(Me.Servers1.SelectedValue)))
            If game Is Nothing OrElse server Is Nothing Then Return "Select the game and the server."
            If Not ProcessBatchSteamUpdate.SteamUpdated(game) Then Return "Steam updates are disabled for the game."
            steps.Add(New TaskStep With {.Name = "Download " & game.Name & " on " & server.Name, .ActionType = Kind, .ServerId = server.Id,
                .Arguments = "gameid=" & game.Id & "&login=" & System.Web.HttpUtility.UrlEncode(Me.TextBoxSteamUser.Text.Trim())})
            Return Nothing
        End Function

        ''' <summary>A Steam game download's step: the game's Steam app into its folder in the server's game files path, through the stand-in.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(If(taskStep.Arguments, String.Empty))
            Dim game As Game = ObjectBase.GetById(Of Game)(CInt(Val(settings("gameid"))))
            Dim server As Server = ObjectBase.GetById(Of Server)(taskStep.ServerId)
            If game Is Nothing OrElse server Is Nothing Then Throw New InvalidOperationException("The game or server of the task does not exist.")
            Dim monitor As TCAdmin.SDK.ServerMonitor = server.GetMonitor()
            Dim path As String = If(server.Setting("GameFilesPath"), monitor.Combine(monitor.GetRoot(), "GameFiles"))
            taskStep.AppendLog(SteamDownloader.Update(game.SteamStoreId, monitor.Combine(path, game.ShortName), game.SteamValidate, settings("login")))
        End Sub
    End Class
End Namespace
