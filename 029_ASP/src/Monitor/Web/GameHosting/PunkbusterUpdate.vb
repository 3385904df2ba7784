Imports TCAdmin.GameHosting.SDK.Downloads
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/PunkbusterUpdate.aspx, which a server's monitor calls to
    ''' update a service's Punkbuster files (?serviceid=): the game's Punkbuster folder in the service's
    ''' folder is updated from the game's download address (the Punkbuster download stand-in). Refused
    ''' for a game whose Punkbuster updates are off.
    ''' </summary>
    Public Class PunkbusterUpdate
        Inherits ServiceMonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = GetRequestedService()
            Dim game As Game = service.Game
            If Not game.PunkbusterUpdateEnabled Then Refuse("Punkbuster updates are not enabled for the service's game.")
            Dim folder As String = service.GetPath(game.RelativePunkbusterPath)
            service.Server.GetMonitor().CreateDirectory(folder)
            Report(service, PunkbusterDownloader.Update(game.PunkbusterDownloadUrl, folder))
        End Sub
    End Class
End Namespace
