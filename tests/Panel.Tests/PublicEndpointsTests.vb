Imports System.IO
Imports System.IO.Compression
Imports System.Net.Http

''' <summary>J18: the public game-hosting pages that a server's monitor calls for a service of that server.</summary>
<Collection("Site")>
Public Class PublicEndpointsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>A new game with the settings given, its short name, a server at the address given and an imported service of the game on it: (game id, server id, service id).</summary>
    Private Function NewService(browser As Browser, serverIp As String, ParamArray gameSettings As String()) As String()
        Dim name = "Pub" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim gameId = GamesTests.CreateGame(browser, name, gameSettings)
        Dim serverId = ImportsTests.NewServer(Site, browser, serverIp)
        Return {gameId, serverId, ImportsTests.ImportService(Site, browser, serverId, name.ToLowerInvariant(), 27015)}
    End Function

    ''' <summary>The path of this machine that stands for a path of the server.</summary>
    Private Function OnServer(serverId As String, ParamArray path As String()) As String
        Return IO.Path.Combine({Site.Servers, serverId}.Concat(path).ToArray())
    End Function

    <Fact>
    Public Sub EachEndpointWorksOnTheServiceAsTheMonitorCallsIt()
        Dim browser = Site.SignIn()
        Dim ids = NewService(browser, "127.0.0.1", "CheckBoxEnableFastDownload", "on", "TextBoxFastDownloadFiles", "maps/*.bsp;*.txt", "TextBoxFastDownloadExcludeFiles", "de_dust.bsp",
                             "SteamUpdate", "RadioButtonSteamUpdateSteamCmd", "NumericTextBoxSteamStoreId", "740", "CheckBoxPunkbusterUpdateEnabled", "on", "TextBoxRelativePBPath", "pb")
        Dim serviceFolder = OnServer(ids(1), "Services", ids(2))
        Dim monitor As New Browser(Site.Address)

        Directory.CreateDirectory(Path.Combine(serviceFolder, "maps"))
        For Each file In {"maps/a.bsp", "maps/de_dust.bsp", "maps/b.nav", "motd.txt"}
            IO.File.WriteAllText(Path.Combine(serviceFolder, file), file)
        Next
        Assert.Contains("2 files synchronized", monitor.Open("Public/GameHosting/FastDownloadSync.aspx?serviceid=" & ids(2)))
        ' Into the server's fast download save path, as its form kept it (the form's C:\TCAFiles\FastDownloads).
        Assert.Equal({"a.bsp"}, Directory.GetFiles(OnServer(ids(1), "TCAFiles", "FastDownloads", ids(2), "maps")).Select(AddressOf Path.GetFileName))
        Assert.True(IO.File.Exists(OnServer(ids(1), "TCAFiles", "FastDownloads", ids(2), "motd.txt")))

        Assert.Contains("Steam update of app 740", monitor.Open("Public/GameHosting/SteamUpdate.aspx?serviceid=" & ids(2)))
        monitor.Open("Public/GameHosting/PunkbusterUpdate.aspx?serviceid=" & ids(2))
        Assert.True(Directory.Exists(Path.Combine(serviceFolder, "pb")))
        Assert.Contains("Punkbuster update", IO.File.ReadAllText(Path.Combine(serviceFolder, "Console.log")))

        browser.Open("Interface/GameHosting/CreateGameScript.aspx?gameid=" & ids(0))
        browser.Post("save", "TextBoxDescription", "Hello", "DropDownListScriptEngines", "Shell", "CodeEditor1", "echo port $[GamePort] > hello.txt")
        Dim scriptId = Regex.Match(browser.Html, "scriptid=(\d+)").Groups(1).Value
        Assert.Contains("exit code 0", monitor.Open($"Public/GameHosting/ExecuteCustomScript.aspx?serviceid={ids(2)}&scriptid={scriptId}"))
        Assert.Equal("port 27015", IO.File.ReadAllText(Path.Combine(serviceFolder, "hello.txt")).Trim())

        Directory.CreateDirectory(OnServer(ids(1), "updates"))
        Using zip = ZipFile.Open(OnServer(ids(1), "updates", "u.zip"), ZipArchiveMode.Create)
            Using writer As New StreamWriter(zip.CreateEntry("server.cfg").Open())
                writer.Write("hostname updated")
            End Using
        End Using
        browser.Open("Interface/GameHosting/CreateGameUpdate.aspx?gameid=" & ids(0))
        browser.Post("save", "TextBoxUpdateName", "Patch", "TextBoxLinFile", "/updates/u.zip", "TextBoxExtractPath", "cfg")
        Dim updateId = Regex.Match(browser.Html, "updateid=(\d+)").Groups(1).Value
        Assert.Contains("The update Patch was installed.", monitor.Open("Public/GameHosting/UpdateServices.aspx?updateid=" & updateId))
        Assert.Equal("hostname updated", IO.File.ReadAllText(Path.Combine(serviceFolder, "cfg", "server.cfg")))
    End Sub

    <Fact>
    Public Sub AnEndpointRefusesAGameWithoutTheFeatureAndAnotherServersAddress()
        Dim browser = Site.SignIn()
        Dim monitor As New Browser(Site.Address)
        Dim ids = NewService(browser, "127.0.0.1")
        For Each page In {"FastDownloadSync", "SteamUpdate", "PunkbusterUpdate"}
            Dim refused = Assert.Throws(Of HttpRequestException)(Function() monitor.Open($"Public/GameHosting/{page}.aspx?serviceid={ids(2)}"))
            Assert.StartsWith("400 ", refused.Message)
        Next
        Dim remote = NewService(browser, "10.0.0.9", "SteamUpdate", "RadioButtonSteamUpdateSteamCmd")
        Assert.StartsWith("403 ", Assert.Throws(Of HttpRequestException)(Function() monitor.Open("Public/GameHosting/SteamUpdate.aspx?serviceid=" & remote(2))).Message)
        Assert.False(File.Exists(OnServer(remote(1), "Services", remote(2), "Console.log")))
    End Sub
End Class
