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

    ''' <summary>Creates an item of the game on its create page (CreateGameMod, CreateGameMap...) with the fields given.</summary>
    Private Shared Sub CreateItem(browser As Browser, page As String, gameId As String, ParamArray fields As String())
        browser.Open("Interface/GameHosting/" & page & ".aspx?gameid=" & gameId)
        browser.Post("save", fields)
    End Sub

    ''' <summary>Clicks the button of the given ID in the grid row that shows the name.</summary>
    Private Shared Sub ClickInRow(browser As Browser, name As String, button As String)
        Dim target = Regex.Match(browser.Html, "(?s)>" & name & "<(?:(?!</tr>).)*?__doPostBack\(&#39;([^&]*\$" & button & ")&#39;").Groups(1).Value
        Assert.NotEmpty(target)
        browser.Post("__VIEWSTATE", "__EVENTTARGET", target)
    End Sub

    ''' <summary>A service of a new game on the shared server, and a file written on the server's disk (its Files folder); returns the service's id, its folder, the game's id and the server's.</summary>
    Private Function ServiceWithFile(browser As Browser, fileName As String, write As Action(Of String)) As (Id As String, Folder As String, GameId As String, ServerId As String)
        Dim prepared = Services.Prepare(browser)
        Dim id = Services.CreateService(browser, prepared, "Rules")
        Dim files = Directory.CreateDirectory(Path.Combine(Site.Servers, prepared.ServerId, "Files")).FullName
        write(Path.Combine(files, fileName))
        Return (id, Services.Folder(prepared.ServerId, id), prepared.GameId, prepared.ServerId)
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
        CreateItem(browser, "CreateGameMod", prepared.GameId, "TextBoxModName", "Plugin", "TextBoxLinFile", "/Files/plugin.cfg", "TextBoxExtractPath", "addons", "InstallType", "RadioButtonSilent")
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

    <Fact>
    Public Sub AModNeedsItsRequiredModsADownloadIsRefusedAndAnUninstallDeletesItsFiles()
        Dim browser = Site.SignIn()
        Dim service = ServiceWithFile(browser, "base.zip", Sub(target) Zip(target, "base/base.cfg", "base"))
        CreateItem(browser, "CreateGameMod", service.GameId, "TextBoxModName", "Base", "TextBoxLinFile", "/Files/base.zip", "InstallType", "RadioButtonSilent", "CheckBoxUninstallable", "on")
        browser.Open("Interface/GameHosting/CreateGameMod.aspx?gameid=" & service.GameId)
        Dim baseId = Regex.Match(browser.Html, "<option value=""(\d+)"">Base<").Groups(1).Value
        browser.Post("save", "TextBoxModName", "Extra", "ListBoxRequiredMods", baseId, "ListBoxIncompatibleMods", "", "InstallType", "RadioButtonSilent")
        CreateItem(browser, "CreateGameMod", service.GameId, "TextBoxModName", "Remote", "TextBoxLinFile", "http://mods.example/remote.zip", "ListBoxRequiredMods", "", "ListBoxIncompatibleMods", "", "InstallType", "RadioButtonSilent")

        browser.Open("Interface/GameHosting/ServiceMods.aspx?serviceid=" & service.Id)
        ClickInRow(browser, "Remote", "LinkButtonInstall")
        Assert.Contains("is an outside service that is not available here", browser.Html)
        ClickInRow(browser, "Extra", "LinkButtonInstall")
        Assert.Contains("The mod needs mods that are not installed.", browser.Html)
        ClickInRow(browser, "Base", "LinkButtonInstall")
        Assert.Equal("base", File.ReadAllText(Path.Combine(service.Folder, "base", "base.cfg")))
        ClickInRow(browser, "Extra", "LinkButtonInstall")
        Assert.Contains("The mod has been installed.", browser.Html)
        ' Extra may not be uninstalled; Base may.
        Assert.DoesNotMatch("(?s)>Extra<(?:(?!</tr>).)*LinkButtonUninstall", browser.Html)
        ClickInRow(browser, "Base", "LinkButtonUninstall")
        Assert.Contains("The mod has been uninstalled.", browser.Html)
        Assert.False(File.Exists(Path.Combine(service.Folder, "base", "base.cfg")))
    End Sub

    <Fact>
    Public Sub AMapPackArchiveIsUnpackedKeepingTheFilesThereUnlessOverwritten()
        Dim browser = Site.SignIn()
        Dim service = ServiceWithFile(browser, "maps.zip", Sub(target) Zip(target, "de_dust.bsp", "new"))
        CreateItem(browser, "CreateGameMap", service.GameId, "TextBoxMapPackName", "Classics", "DropDownListType", "1", "TextBoxCompressedFile", "/Files/maps.zip", "TextBoxExtractPath", "maps")
        Directory.CreateDirectory(Path.Combine(service.Folder, "maps"))
        File.WriteAllText(Path.Combine(service.Folder, "maps", "de_dust.bsp"), "old")
        browser.Open("Interface/GameHosting/ServiceMaps.aspx?serviceid=" & service.Id)
        browser.Post("save")
        Assert.Contains("The map pack has been installed (0 files).", browser.Html)
        Assert.Equal("old", File.ReadAllText(Path.Combine(service.Folder, "maps", "de_dust.bsp")))
        browser.Post("save", "CheckBoxOverwriteFiles", "on")
        Assert.Contains("The map pack has been installed (1 files).", browser.Html)
        Assert.Equal("new", File.ReadAllText(Path.Combine(service.Folder, "maps", "de_dust.bsp")))
    End Sub

    <Fact>
    Public Sub AnUpdateIsAppliedOnceAndAScriptRunsInTheFolderWithItsOutputInTheLog()
        Dim browser = Site.SignIn()
        Dim service = ServiceWithFile(browser, "patch.txt", Sub(target) File.WriteAllText(target, "patched"))
        CreateItem(browser, "CreateGameUpdate", service.GameId, "TextBoxUpdateName", "Patch", "TextBoxLinFile", "/Files/patch.txt", "TextBoxExtractPath", "bin")
        browser.Open("Interface/GameHosting/ServiceUpdates.aspx?serviceid=" & service.Id)
        ClickInRow(browser, "Patch", "LinkButtonInstall")
        Assert.Contains("The update has been installed.", browser.Html)
        Assert.Equal("patched", File.ReadAllText(Path.Combine(service.Folder, "bin", "patch.txt")))
        ' It is not reinstallable: its button is gone.
        Assert.DoesNotContain("LinkButtonInstall", browser.Html)

        CreateItem(browser, "CreateGameScript", service.GameId, "TextBoxDescription", "Show", "CodeEditor1", "cat bin/patch.txt; echo "" on port $[GamePort]""; exit 3")
        ' The service home lists it among its custom actions; its link leads to its run.
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & service.Id)
        Assert.Contains(">[ Show ]<", browser.Html)
        browser.PostBack("LinkButtonCustomAction")
        Assert.EndsWith("/Interface/GameHosting/ServiceExecuteScript.aspx", browser.Url.AbsolutePath)
        browser.Post("save")
        Assert.Contains("The script ended with exit code 3", browser.Html)
        Assert.Matches("patched on port \d+\n$", File.ReadAllText(Path.Combine(service.Folder, "Console.log")))
    End Sub

    <Fact>
    Public Sub AMoveToTheServiceOwnServerIsRefused()
        Dim browser = Site.SignIn()
        Dim service = ServiceWithFile(browser, "unused.txt", Sub(target) File.WriteAllText(target, ""))
        browser.Open("Interface/GameHosting/ServiceMove.aspx?serviceid=" & service.Id)
        browser.Change("Servers1$AdvancedDropDownList1$AdvancedDropDownList1", service.ServerId)
        browser.Post("save")
        Assert.Contains("Select the server to move the service to.", browser.Html)
        Assert.True(Directory.Exists(service.Folder))
    End Sub

    ''' <summary>Writes a zip archive holding one file of the given name and text.</summary>
    Private Shared Sub Zip(target As String, entryName As String, text As String)
        If File.Exists(target) Then File.Delete(target)
        Using archive = Compression.ZipFile.Open(target, Compression.ZipArchiveMode.Create)
            Using writer As New StreamWriter(archive.CreateEntry(entryName).Open())
                writer.Write(text)
            End Using
        End Using
    End Sub
End Class
