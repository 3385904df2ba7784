Imports System.IO

''' <summary>J14: game services made real by the monitor stand-in: created on a server for a user, with their folder and config files; started, stopped and fed through the web console.</summary>
<Collection("Site")>
Public Class GameServicesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>The (Linux) server these tests make once and share (the servers list shows only its first page).</summary>
    Private Shared ServerName As String

    ''' <summary>The shared server, a game whose executable is run.sh with a config file whose form sets HostName, and a user; returns their ids, the config file's and the user's name.</summary>
    Friend Shared Function Prepare(browser As Browser) As (ServerId As String, GameId As String, ConfigFileId As String, UserId As String, UserName As String)
        Dim name = "Game" & Guid.NewGuid().ToString("N").Substring(0, 8)
        If ServerName Is Nothing Then
            browser.Open("Interface/Base/CreateServer.aspx")
            browser.Post("save", "TextBoxServerName", name, "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
            ServerName = name
        End If
        Dim gameId = GamesTests.CreateGame(browser, name, "DropDownOperatingSystem", "2", "CheckBoxShowInCreateList", "on", "NumericTextBoxGamePort", "27015",
            "TextBoxRelativeExecutable", "run.sh", "TextBoxDefaultCmdLine", "+port $[GamePort]")
        browser.Open("Interface/GameHosting/CreateGameConfigFile.aspx?gameid=" & gameId)
        browser.Post("save", "TextBoxRelativePath", "cfg/server.cfg", "CheckBoxEnableConfigurationEditor", "on", "CheckBoxReadValues", "on",
            "CodeEditor1", "hostname ""$[HostName]""" & vbLf & "port $[GamePort]" & vbLf)
        Dim fileId = Regex.Match(browser.Html, "configfileid=(\d+)""").Groups(1).Value
        browser.Open("Interface/GameHosting/GameConfigFileFormBuilder.aspx?gameid=" & gameId & "&configfileid=" & fileId)
        browser.Change("DropDownListItemType", "0")
        browser.Post("save", "DropDownListVariable", "HostName", "TextBoxLabel", "Server name")
        ' The user's role opens the user game servers page.
        Dim user = RolesTests.CreateRoleAndUser(browser, "d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9:22", "on")
        browser.Open("Interface/GameHosting/CreateGameVoiceServer.aspx?gameid=" & gameId)
        Dim userId = Regex.Match(browser.Html, "<option value=""(\d+)"">" & user.UserName & "<").Groups(1).Value
        Dim serverId = Regex.Match(browser.Html, "<option (?:selected=""selected"" )?value=""(\d+)"">" & ServerName & "<").Groups(1).Value
        Return (serverId, gameId, fileId, userId, user.UserName)
    End Function

    ''' <summary>Creates the service of the prepared game on its server for its user, with the configuration editor's host name; returns its id from its home's address.</summary>
    Friend Shared Function CreateService(browser As Browser, prepared As (ServerId As String, GameId As String, ConfigFileId As String, UserId As String, UserName As String), hostName As String) As String
        browser.Open("Interface/GameHosting/CreateGameVoiceServer.aspx?gameid=" & prepared.GameId)
        browser.Change("CreateGameServerUsing", "RadioButtonGameServerConfigEditor")
        browser.Post("save", "UsersOwner$AdvancedDropDownList1$AdvancedDropDownList1", prepared.UserId,
            "ServersGameServerDedicatedServer$AdvancedDropDownList1$AdvancedDropDownList1", prepared.ServerId,
            "CheckBoxStartGameServerAfterCreation", Nothing, "Form" & prepared.ConfigFileId & "$Item0$TextBox1", hostName)
        Assert.EndsWith("/Interface/GameHosting/ServiceHome.aspx", browser.Url.AbsolutePath)
        Return Regex.Match(browser.Url.Query, "serviceid=(\d+)").Groups(1).Value
    End Function

    ''' <summary>The service's folder on this machine: Services/(id) on its server's disk.</summary>
    Friend Function Folder(serverId As String, serviceId As String) As String
        Return Path.Combine(Site.Servers, serverId, "Services", serviceId)
    End Function

    ''' <summary>Writes the game's executable, a shell script with the lines given, into the service's folder.</summary>
    Private Shared Sub WriteExecutable(folder As String, ParamArray lines As String())
        Dim script = Path.Combine(folder, "run.sh")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & String.Join(vbLf, lines) & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
    End Sub

    ''' <summary>Waits a little for the running script to write what is expected to its console log.</summary>
    Private Shared Sub WaitForLog(folder As String, text As String)
        Dim log = Path.Combine(folder, "Console.log")
        For i = 1 To 50
            If File.Exists(log) AndAlso File.ReadAllText(log).Contains(text) Then Return
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains(text, If(File.Exists(log), File.ReadAllText(log), ""))
    End Sub

    <Fact>
    Public Sub AServiceIsCreatedForAUserStartedFedThroughTheConsoleAndStopped()
        Dim browser = Site.SignIn()
        Dim prepared = Prepare(browser)
        Dim id = CreateService(browser, prepared, "Duel " & prepared.UserName)
        Dim serviceFolder = Folder(prepared.ServerId, id)
        ' The port is the game's first one that no other service on the IP has.
        Dim port = Regex.Match(File.ReadAllText(Path.Combine(serviceFolder, "cfg", "server.cfg")), "^hostname ""Duel " & prepared.UserName & """\nport (270\d\d)\n$").Groups(1).Value
        Assert.NotEmpty(port)
        Assert.Contains(">Stopped<", browser.Html)

        ' It prints its arguments and echoes each line of its input.
        WriteExecutable(serviceFolder, "echo ""started $*""", "while read line; do echo ""got $line""; done")
        browser.PostBack("LinkButtonStart")
        Assert.Matches("(?s)>Running<.*?\(PID \d+\)", browser.Html)
        WaitForLog(serviceFolder, "started +port " & port)
        browser.Open("Interface/GameHosting/ServiceWebConsoleInput.aspx?serviceid=" & id)
        browser.Change("TextBoxCommand", "status")
        WaitForLog(serviceFolder, "got status")
        browser.Open("Interface/GameHosting/ServiceWebConsole.aspx?serviceid=" & id)
        Dim output = Regex.Match(browser.Html, "<iframe [^>]*src=""([^""]*StreamConsole\.aspx\?serviceid=" & id & ")""").Groups(1).Value
        browser.Open(output.TrimStart("/"c))
        Assert.Equal("started +port " & port & vbLf & "got status" & vbLf, browser.Html)
        ' Stream and New Window (which posts into a new window) hand the log over to StreamFile.aspx.
        For Each link In {"LinkButtonStreamFile", "LinkButtonStreamFileNewWindow"}
            browser.Open("Interface/GameHosting/ServiceLogViewer.aspx?serviceid=" & id)
            Assert.Matches("onclick=""var f=document.forms\[0\];f.target=&#39;_blank&#39;;__doPostBack\(&#39;[^&]*\$LinkButtonStreamFileNewWindow&#39;", browser.Html)
            browser.PostBack(link)
            Assert.EndsWith("/Public/FileSystem/StreamFile.aspx", browser.Url.AbsolutePath)
            Assert.Equal("started +port " & port & vbLf & "got status" & vbLf, browser.Html)
        Next

        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonStop")
        Assert.Contains(">Stopped<", browser.Html)

        Dim user = RolesTests.SignInAs(Site, prepared.UserName)
        user.Open("Interface/GameHosting/UserGameServers.aspx")
        Assert.Contains("serviceid=" & id & """", user.Html)
    End Sub

    <Fact>
    Public Sub AConfigFileIsWrittenFromItsFormWithTheValuesReadBackAndFromTheTextEditor()
        Dim browser = Site.SignIn()
        Dim prepared = Prepare(browser)
        Dim id = CreateService(browser, prepared, "First")
        Dim file = Path.Combine(Folder(prepared.ServerId, id), "cfg", "server.cfg")
        browser.Open("Interface/GameHosting/ServiceConfigFiles.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonConfigEditor")
        Assert.Matches("<input (?=[^>]*value=""First"")[^>]*FormViewer1\$Item0\$TextBox1""", browser.Html)
        browser.Post("save", "TextBox1", "Second")
        Assert.Contains("The config file has been saved.", browser.Html)
        Assert.Matches("^hostname ""Second""\nport \d+\n$", IO.File.ReadAllText(file))

        browser.Open("Interface/GameHosting/ServiceConfigFiles.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonTextEditor")
        Assert.Contains("hostname &quot;Second&quot;", browser.Html)
        browser.Post("save", "TextBoxEditor", "hostname ""Third""")
        Assert.Equal("hostname ""Third""", IO.File.ReadAllText(file))

        ' The values last saved from the form are kept with the service: shown where the file gives none.
        IO.File.WriteAllText(file, "")
        browser.Open("Interface/GameHosting/ServiceConfigFiles.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonConfigEditor")
        Assert.Matches("<input (?=[^>]*value=""Second"")[^>]*FormViewer1\$Item0\$TextBox1""", browser.Html)
    End Sub

    <Fact>
    Public Sub TheServiceSettingsKeepItsOwnerStartupAndFoldersWhichItsStartUses()
        Dim browser = Site.SignIn()
        Dim prepared = Prepare(browser)
        Dim id = CreateService(browser, prepared, "Settled")
        Dim settings = "Interface/GameHosting/ServiceSettings.aspx?serviceid=" & id
        browser.Open(settings)
        Dim owner = "<option selected=""selected"" value=""" & prepared.UserId & """>" & prepared.UserName & "<"
        Assert.Contains(owner, browser.Html)
        Assert.Contains("<option selected=""selected"" value=""127.0.0.1"">", browser.Html)
        Assert.Contains("value=""/Services/" & id & "/run.sh""", browser.Html)
        Dim home = "/Homes/" & id
        browser.Post("save", "DropDownListStartup", "1", "TextBoxRootDir", home, "TextBoxExecutable", home & "/bin/run.sh", "TextBoxWorkingDir", home & "/bin")
        Assert.Contains("The service has been saved.", browser.Html)
        browser.Open(settings)
        Assert.Contains(owner, browser.Html)
        Assert.Contains("<option selected=""selected"" value=""1"">Manual<", browser.Html)
        Assert.Contains("value=""" & home & "/bin/run.sh""", browser.Html)

        ' The start runs that executable in that working folder, its output in the root folder's log.
        Dim folder = Path.Combine(Site.Servers, prepared.ServerId, "Homes", id)
        WriteExecutable(Directory.CreateDirectory(Path.Combine(folder, "bin")).FullName, "echo ""in $(pwd)""")
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonStart")
        WaitForLog(folder, home & "/bin" & vbLf)
    End Sub

    <Fact>
    Public Sub AReinstallEmptiesTheFolderAndWritesTheConfigFilesFromTheirFormsAgain()
        Dim browser = Site.SignIn()
        Dim prepared = Prepare(browser)
        Dim id = CreateService(browser, prepared, "Before")
        Dim folder = Me.Folder(prepared.ServerId, id)
        File.WriteAllText(Path.Combine(folder, "map.bsp"), "")
        browser.Open("Interface/GameHosting/ServiceReinstall.aspx?serviceid=" & id)
        browser.Change("ReinstallUsing", "RadioButtonConfigEditor")
        browser.Post("save", "Form" & prepared.ConfigFileId & "$Item0$TextBox1", "After")
        Assert.Contains("The service has been reinstalled.", browser.Html)
        Assert.False(File.Exists(Path.Combine(folder, "map.bsp")))
        Assert.StartsWith("hostname ""After""", File.ReadAllText(Path.Combine(folder, "cfg", "server.cfg")))
    End Sub

    <Fact>
    Public Sub TheGameSwitcherWritesTheOtherGamesConfigFilesInPlaceOfTheFirstOnes()
        Dim browser = Site.SignIn()
        Dim prepared = Prepare(browser)
        Dim id = CreateService(browser, prepared, "Switched")
        Dim other = GamesTests.CreateGame(browser, "Other" & Guid.NewGuid().ToString("N").Substring(0, 8))
        browser.Open("Interface/GameHosting/CreateGameConfigFile.aspx?gameid=" & other)
        browser.Post("save", "TextBoxRelativePath", "other.cfg", "CodeEditor1", "slots $[Slots]")
        browser.Open("Interface/GameHosting/ServiceGameSwitcher.aspx?serviceid=" & id)
        browser.Post("save", "DropDownListSwitchTo", other)
        Assert.EndsWith("/Interface/GameHosting/ServiceHome.aspx", browser.Url.AbsolutePath)
        Dim folder = Me.Folder(prepared.ServerId, id)
        Assert.False(File.Exists(Path.Combine(folder, "cfg", "server.cfg")))
        Assert.Matches("^slots \d+$", File.ReadAllText(Path.Combine(folder, "other.cfg")))
    End Sub

    <Fact>
    Public Sub StartAndStopChangeTheStateWhichLastsOverARestartAndEndsWithTheExecutable()
        Dim browser = Site.SignIn()
        Dim prepared = Prepare(browser)
        Dim id = CreateService(browser, prepared, "State")
        Dim home = "Interface/GameHosting/ServiceHome.aspx?serviceid=" & id
        ' No executable in the service's folder: the state changes, nothing runs.
        browser.PostBack("LinkButtonStart")
        Assert.Contains(">Running<", browser.Html)
        Assert.DoesNotContain("(PID", browser.Html)
        Site.Restart()
        browser = Site.SignIn()
        browser.Open(home)
        Assert.Contains(">Running<", browser.Html)
        browser.PostBack("LinkButtonStop")
        Assert.Contains(">Stopped<", browser.Html)

        ' An executable that ends by itself leaves the service stopped.
        Dim folder = Me.Folder(prepared.ServerId, id)
        WriteExecutable(folder, "echo done")
        browser.PostBack("LinkButtonStart")
        WaitForLog(folder, "done")
        Threading.Thread.Sleep(500)
        browser.Open(home)
        Assert.Contains(">Stopped<", browser.Html)
    End Sub
End Class
