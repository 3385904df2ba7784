Imports System.IO

''' <summary>J13: the create game guide, which makes a game from a game folder on a server's disk.</summary>
<Collection("Site")>
Public Class GameGuideTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub TheGuideCreatesAGameFromAGameFolderOfAServer()
        Dim browser = Site.SignIn()
        Dim name = "Guide" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateServer.aspx")
        ' The server form's game hosting tab keeps the game files path that the guide reads: its default, with a drive letter.
        browser.Post("save", "TextBoxServerName", name, "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
        browser.Open("Interface/GameHosting/CreateGameGuide.aspx")
        browser.Post("ButtonNext")
        Dim serverId = Regex.Match(browser.Html, "<option value=""(\d+)"">" & name & "<").Groups(1).Value
        Dim folder = Path.Combine(Site.Servers, serverId, "TCAFiles", "Games", name)
        Directory.CreateDirectory(Path.Combine(folder, "cfg"))
        File.WriteAllText(Path.Combine(folder, "run.sh"), "echo started")
        File.WriteAllText(Path.Combine(folder, "cfg", "server.cfg"), "hostname guide")

        browser.Post("ButtonNext")
        Assert.Contains("No game folder was found on the selected server.", browser.Html)
        browser.Change("Servers1$AdvancedDropDownList1$AdvancedDropDownList1", serverId)
        Assert.Contains("Games/" & name & """>" & name & "<", browser.Html)
        browser.Post("ButtonNext")
        browser.Post("ButtonNext", "DropDownListExecutable", "run.sh", "TextBoxCommandLine", "+port $[GamePort]")
        browser.Change("DropDownListConfigFile", "cfg/server.cfg")
        Assert.Contains("hostname guide", browser.Html)
        browser.Post("ButtonNext")
        browser.Post("ButtonFinish", "NumericTextBoxGamePort", "27020")
        Assert.EndsWith("/Interface/GameHosting/EditGame.aspx", browser.Url.AbsolutePath)
        Assert.Contains("value=""" & name & """", browser.Html)
        Assert.Contains("value=""run.sh""", browser.Html)
        Assert.Contains("value=""27020""", browser.Html)
        Assert.Contains("<option selected=""selected"" value=""2"">Linux</option>", browser.Html)
        Dim gameId = Regex.Match(browser.Url.Query, "gameid=(\d+)").Groups(1).Value
        ' The create game server form offers it on its server, with the game's default slots.
        browser.Open("Interface/GameHosting/CreateGameVoiceServer.aspx?gameid=" & gameId)
        browser.Change("ServersGameServerDedicatedServer$AdvancedDropDownList1$AdvancedDropDownList1", serverId)
        Assert.Contains("<option selected=""selected"" value=""" & gameId & """>" & name & "<", browser.Html)
        Assert.Matches("NumericTextBoxGameServerSlots""[^>]*value=""16""|value=""16""[^>]*NumericTextBoxGameServerSlots""", browser.Html)
        browser.Open("Interface/GameHosting/GameConfigFiles.aspx?gameid=" & gameId)
        Assert.Contains("cfg/server.cfg", browser.Html)
    End Sub
End Class
