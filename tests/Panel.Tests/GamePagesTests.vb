''' <summary>The game's query monitoring and game-tracker settings (J13), and the pages of a game service (J14).</summary>
<Collection("Site")>
Public Class GamePagesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>
    ''' Puts a service of the game for the administrator in the store while the site is stopped (no
    ''' page creates one before the monitor stand-in lands); returns its id.
    ''' </summary>
    Friend Shared Function StoreService(site As Site, gameId As String) As String
        Dim id = 0
        site.Restart(
            Sub(data)
                Dim file = IO.Path.Combine(data, "TCAdmin.GameHosting.SDK.Objects.Service.xml")
                Dim document = If(IO.File.Exists(file), XDocument.Load(file), New XDocument(New XElement("Objects", New XAttribute("Class", "TCAdmin.GameHosting.SDK.Objects.Service"))))
                id = document.Root.Elements("Object").Select(Function(o) CInt(o.Attribute("Id"))).DefaultIfEmpty(0).Max() + 1
                Dim values = {"UserId", "1", "GameId", gameId, "Name", "Service " & id, "IpAddress", "127.0.0.1", "GamePort", "27015", "QueryPort", "27016", "Slots", "16"}
                document.Root.Add(New XElement("Object", New XAttribute("Id", id),
                    Enumerable.Range(0, values.Length \ 2).Select(Function(i) New XElement("Value", New XAttribute("Name", values(2 * i)), values(2 * i + 1)))))
                document.Save(file)
            End Sub)
        Return id.ToString()
    End Function

    <Fact>
    Public Sub EveryPageOfAServiceOpens()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, "Served" & Guid.NewGuid().ToString("N").Substring(0, 8))
        browser.Open("Interface/GameHosting/CreateGameMod.aspx?gameid=" & gameId)
        browser.Post("save", "TextBoxModName", "Mod of " & gameId)
        Dim id = StoreService(Site, gameId)
        browser = Site.SignIn()
        For Each page In {"GameServers.aspx", "UserGameServers.aspx", "ServiceLink.aspx", "ServiceQueryStatus.aspx", "ServiceGameTrackerBanners.aspx", "SteamAccount.aspx", "ServiceCmdLine.aspx", "ServiceBukGet.aspx", "ServiceMods.aspx", "ServiceUpdates.aspx", "ServiceLogViewer.aspx", "ServiceMaps.aspx", "ServiceWebConsole.aspx", "ServiceWebConsoleInput.aspx", "InstallMod.aspx", "ServiceMove.aspx", "ServiceReinstall.aspx", "ServiceGameSwitcher.aspx", "ServiceHome.aspx", "ServiceSettings.aspx", "ServiceConfigFiles.aspx", "ServiceExecuteScript.aspx", "FileManager.aspx", "UpdateServices.aspx", "CallBacks/GameAdmin.aspx"}
            browser.Open("Interface/GameHosting/" & page & "?serviceid=" & id)
        Next
        browser.Open("Interface/GameHosting/UserGameServers.aspx")
        Assert.Contains("serviceid=" & id & """", browser.Html)
        browser.Open("Interface/GameHosting/ServiceMods.aspx?serviceid=" & id)
        Assert.Contains(">Mod of " & gameId & "<", browser.Html)
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonChangeDisplayName")
        browser.PostBack("LinkButtonApplyDisplayName", "TextBoxLabelDisplayName", "Renamed " & id)
        browser.Open("Interface/GameHosting/GameServers.aspx")
        Assert.Contains(">Renamed " & id & "<", browser.Html)
        browser.Open("Interface/GameHosting/ServiceSettings.aspx?serviceid=" & id)
        browser.Post("save", "NumericTextBoxSlots", "24")
        Assert.Contains("The service has been saved.", browser.Html)
        browser.Open("Interface/GameHosting/ServiceSettings.aspx?serviceid=" & id)
        Assert.Matches("<input[^>]*id=""[^""]*NumericTextBoxSlots""[^>]*value=""24""|<input[^>]*value=""24""[^>]*id=""[^""]*NumericTextBoxSlots""", browser.Html)
        browser.Open("Interface/GameHosting/ServiceQueryStatus.aspx?serviceid=" & id)
        Assert.Contains("The game server 127.0.0.1:27016 did not respond.", browser.Html)
    End Sub

    <Fact>
    Public Sub AGamesQueryMonitoringAndGameTrackerSettingsAreSaved()
        Dim browser = Site.SignIn()
        Dim id = GamesTests.CreateGame(browser, "Monitored" & Guid.NewGuid().ToString("N").Substring(0, 8))

        browser.Open("Interface/GameHosting/GameQueryMonitoring.aspx?gameid=" & id)
        Assert.Contains("value=""300""", browser.Html)
        Assert.Contains(">Restart</label>", browser.Html)
        browser.Post("save", "NumericTextBoxQueryInterval", "120", "CheckBoxEnableQueryFailureDetection", "on", "NumericTextBoxStatsCollectionInterval", "60")
        Assert.Contains("The stats collection interval must be equal or greater than the query interval.", browser.Html)
        browser.Post("save", "NumericTextBoxQueryInterval", "120", "CheckBoxEnableQueryFailureDetection", "on", "NumericTextBoxStatsCollectionInterval", "600")
        Assert.Contains("The query monitoring settings have been saved.", browser.Html)
        browser.Open("Interface/GameHosting/GameQueryMonitoring.aspx?gameid=" & id)
        Assert.Contains("value=""120""", browser.Html)
        Assert.Matches("<input id=""[^""]*CheckBoxEnableQueryFailureDetection""[^>]*checked", browser.Html)

        browser.Open("Interface/GameHosting/GameTrackerDotComConfig.aspx?gameid=" & id)
        browser.PostBack("LinkButtonDownloadGames")
        Assert.Contains("The game-tracker site can't be reached.", browser.Html)
        browser.Post("save", "CheckBoxEnableIntegration", "on", "TextBoxCustom350x20BannerForumCode", "[img]/b/$[IpAddress]/$[Port][/img]")
        Assert.Contains("The game-tracker settings have been saved.", browser.Html)
        browser.Open("Interface/GameHosting/GameTrackerDotComConfig.aspx?gameid=" & id)
        Assert.Matches("<input id=""[^""]*CheckBoxEnableIntegration""[^>]*checked", browser.Html)
        Assert.Contains("[img]/b/$[IpAddress]/$[Port][/img]", browser.Html)
    End Sub
End Class
