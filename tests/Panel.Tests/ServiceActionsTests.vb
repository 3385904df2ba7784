Imports System.IO

''' <summary>J14: the service pages' actions on the service's folder through the monitor stand-in: mods, map packs, updates, scripts and the move to another server.</summary>
<Collection("Site")>
Public Class ServiceActionsTests
    Private ReadOnly Site As Site
    Private ReadOnly Services As GameServicesTests

    Public Sub New(site As Site)
        Me.Site = site
        Services = New GameServicesTests(site)
    End Sub

    ''' <summary>Creates a mod of the game with the fields given; returns its id from the game's mods list.</summary>
    Private Shared Function CreateMod(browser As Browser, gameId As String, name As String, ParamArray fields As String()) As String
        browser.Open("Interface/GameHosting/CreateGameMod.aspx?gameid=" & gameId)
        browser.Post("save", {"TextBoxModName", name}.Concat(fields).ToArray())
        browser.Open("Interface/GameHosting/GameMods.aspx?gameid=" & gameId)
        Return Regex.Match(browser.Html, "modid=(\d+)[^<]*<[^>]*>(?:<[^>]*>)*" & name & "<").Groups(1).Value
    End Function

    <Fact>
    Public Sub AModIsInstalledInTheServiceFolderAndTheServiceMovesToAnotherServer()
        Dim browser = Site.SignIn()
        Dim prepared = Services.Prepare(browser)
        Dim id = Services.CreateService(browser, prepared, "Actions")
        Dim folder = Services.Folder(prepared.ServerId, id)
        ' The mod's file is on the server's disk.
        Directory.CreateDirectory(Path.Combine(Site.Servers, prepared.ServerId, "Files"))
        File.WriteAllText(Path.Combine(Site.Servers, prepared.ServerId, "Files", "plugin.cfg"), "plugin")
        CreateMod(browser, prepared.GameId, "Plugin", "TextBoxLinFile", "/Files/plugin.cfg", "TextBoxExtractPath", "addons", "InstallType", "RadioButtonSilent")
        browser.Open("Interface/GameHosting/ServiceMods.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonInstall")
        Assert.Contains("The mod has been installed.", browser.Html)
        Assert.Equal("plugin", File.ReadAllText(Path.Combine(folder, "addons", "plugin.cfg")))

        Dim other = "Other" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", "TextBoxServerName", other, "TextBoxPrimaryIp", "127.0.0.2", "DropDownListOperatingSystem", "2")
        browser.Open("Interface/GameHosting/ServiceMove.aspx?serviceid=" & id)
        Dim otherId = Regex.Match(browser.Html, "<option value=""(\d+)"">" & other & "<").Groups(1).Value
        browser.Change("Servers1$AdvancedDropDownList1$AdvancedDropDownList1", otherId)
        browser.Post("save", "DropDownListServerIps", "127.0.0.2")
        Assert.Contains("The service has been moved.", browser.Html)
        Assert.Equal("plugin", File.ReadAllText(Path.Combine(Services.Folder(otherId, id), "addons", "plugin.cfg")))
        Assert.False(Directory.Exists(folder))
        Site.Restart()
        browser = Site.SignIn()
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        Assert.Contains("127.0.0.2", browser.Html)
    End Sub
End Class
