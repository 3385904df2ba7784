Imports TCAdmin.GameHosting.SDK.Downloads
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/SteamUpdate.aspx, which a server's monitor calls to update a
    ''' service's game files from Steam (?serviceid=): a running service is stopped, its folder updated
    ''' with its game's Steam app (the Steam download stand-in) and the service started again. Refused
    ''' for a game whose Steam updates are disabled.
    ''' </summary>
    Public Class SteamUpdate
        Inherits ServiceMonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = GetRequestedService()
            Dim game As Game = service.Game
            If String.IsNullOrEmpty(game.SteamUpdateType) OrElse game.SteamUpdateType = "Disabled" Then Refuse("Steam updates are disabled for the service's game.")
            Dim running As Boolean = service.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            If running Then service.Stop()
            Report(service, SteamDownloader.Update(game.SteamStoreId, service.RootDirectory, game.SteamValidate, game.SteamAccount))
            If running Then service.Start()
        End Sub
    End Class
End Namespace
