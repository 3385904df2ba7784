Imports TCAdmin.GameHosting.SDK.Downloads
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch Steam update tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchSteamUpdate.ascx): updates the game's services
    ''' of the server chosen through Steam, a step each (Run) as the monitor's Steam update does: a
    ''' running service stopped, its folder updated through the Steam download stand-in (which downloads
    ''' nothing and says so in the step's log), and started again. The Steam login shows for a game
    ''' updated through Steam, with the game's account.
    ''' </summary>
    Public Class ProcessBatchSteamUpdate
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
        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServers As TCAdmin.SDK.Web.UI.ListBox

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessBatchSteamUpdate.ascx"

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            SteamGames(Me.DropDownListGame, Me.PlaceHolderSteamLogin, Me.TextBoxSteamUser, Me.ViewState, Me.Servers1)
        End Sub

        ''' <summary>The games and servers of a Steam tool; the game's Steam account in the login, shown for a game updated through Steam, when the game changes.</summary>
        Friend Shared Sub SteamGames(games As System.Web.UI.WebControls.DropDownList, login As System.Web.UI.Control, user As TCAdmin.SDK.Web.UI.TextBox, state As System.Web.UI.StateBag, servers As Web.Base.ServerSelection)
            If games.Items.Count = 0 Then
                servers.DataBind()
                games.DataSource = ObjectBase.GetList(Of Game)()
                games.DataBind()
            End If
            Dim game As Game = ObjectBase.GetById(Of Game)(CInt(Val(games.SelectedValue)))
            login.Visible = game IsNot Nothing AndAlso SteamUpdated(game)
            If game Is Nothing OrElse CStr(state("Game")) = games.SelectedValue Then Return
            state("Game") = games.SelectedValue
            user.Text = game.SteamAccount
        End Sub

        Friend Shared Function SteamUpdated(game As Game) As Boolean
            Return Not String.IsNullOrEmpty(game.SteamUpdateType) AndAlso game.SteamUpdateType <> "Disabled"
        End Function

        ''' <summary>A step a service of the game on the server chosen, with the Steam user.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            Dim game As Game = ObjectBase.GetById(Of Game)(CInt(Val(Me.DropDownListGame.SelectedValue)))
            If game Is Nothing Then Return "Select a game."
            If Not SteamUpdated(game) Then Return "Steam updates are disabled for the game."
            For Each service As Service In ObjectBase.GetList(Of Service)().FindAll(Function(s) s.GameId = game.Id AndAlso s.ServerId.ToString() = Me.Servers1.SelectedValue)
                steps.Add(New TaskStep With {.Name = "Steam update " & service.GameShortNameAndConnectionInfo, .ActionType = Kind, .ServerId = service.ServerId,
                    .Arguments = "serviceid=" & service.Id & "&login=" & System.Web.HttpUtility.UrlEncode(Me.TextBoxSteamUser.Text.Trim())})
            Next
            Return Nothing
        End Function

        ''' <summary>A batch Steam update's step: the service stopped while its folder is updated through Steam (the stand-in), then started again.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As Specialized.NameValueCollection = Nothing
            Dim service As Service = ServiceTaskDetails.StepService(taskStep, settings)
            Dim game As Game = service.Game
            Dim running As Boolean = service.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            If running Then service.Stop()
            taskStep.AppendLog(SteamDownloader.Update(game.SteamStoreId, service.RootDirectory, game.SteamValidate, settings("login")))
            If running Then service.Start()
        End Sub
    End Class
End Namespace
