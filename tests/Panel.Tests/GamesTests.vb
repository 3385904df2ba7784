''' <summary>J13: the games catalog: games, their export and import, the query tool.</summary>
<Collection("Site")>
Public Class GamesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Creates a game through the create page; the page then shows it for editing (EditGame.aspx?gameid=).</summary>
    Friend Shared Function CreateGame(browser As Browser, name As String, ParamArray more As String()) As String
        browser.Open("Interface/GameHosting/CreateGame.aspx")
        browser.Post("save", {"TextBoxName", name, "TextBoxShortName", name.ToLowerInvariant()}.Concat(more).ToArray())
        Assert.EndsWith("/Interface/GameHosting/EditGame.aspx", browser.Url.AbsolutePath)
        Return Regex.Match(browser.Url.Query, "gameid=(\d+)").Groups(1).Value
    End Function

    <Fact>
    Public Sub AGameIsCreatedListedEditedAndDeleted()
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/CreateGame.aspx")
        browser.Post("save", "TextBoxShortName", "nameless")
        Assert.EndsWith("/Interface/GameHosting/CreateGame.aspx", browser.Url.AbsolutePath)
        Assert.Matches("<span id=""[^""]*RequiredFieldValidatorName""(?![^>]*display:none)", browser.Html)

        Dim name = "Game" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = CreateGame(browser, name, "NumericTextBoxGamePort", "27015", "TextBoxDefaultCmdLine", "+map start", "SteamUpdate", "RadioButtonSteamUpdateSteamCmd")
        browser.Open("Interface/GameHosting/Games.aspx")
        Assert.Contains("gameid=" & id & """>" & name & "<", browser.Html)
        Assert.Contains("gameid=" & id & """>Windows<", browser.Html)

        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & id)
        Assert.Contains("value=""27015""", browser.Html)
        Assert.Contains("+map start", browser.Html)
        Assert.Matches("<input id=""[^""]*RadioButtonSteamUpdateSteamCmd""[^>]*checked", browser.Html)
        browser.Post("save", "TextBoxName", name & " edited")
        Assert.Contains("The game has been saved.", browser.Html)
        ' The external download's fields show once it is enabled; its licence is the licence agreement page's.
        Assert.DoesNotContain("TextBoxExternalDownloadLicense", browser.Html)
        browser.Change("CheckBoxEnableExternalDownload", "on")
        browser.Post("save", "TextBoxExternalDownloadUrl", "http://files.example/game.zip", "TextBoxExternalDownloadLicense", "Agree to the terms.")
        Assert.Contains("TextBoxExternalDownloadLicense", browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & id))
        Assert.Contains("Agree to the terms.", browser.Open("Interface/GameHosting/GameLicenseAgreement.aspx?gameid=" & id))
        browser.Open("Interface/GameHosting/Games.aspx")
        Assert.Contains(">" & name & " edited<", browser.Html)

        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & id)
        browser.Post("delete")
        Assert.EndsWith("/Interface/GameHosting/Games.aspx", browser.Url.AbsolutePath)
        Assert.DoesNotContain(">" & name & " edited<", browser.Html)
    End Sub

    ''' <summary>The lines of the script of the game's scripts page with that description, as its form shows them.</summary>
    Private Shared Function ScriptLines(browser As Browser, gameId As String, description As String) As String()
        browser.Open("Interface/GameHosting/GameScripts.aspx?gameid=" & gameId)
        browser.Open(Net.WebUtility.HtmlDecode(Regex.Match(browser.Html, "href=""/([^""]*scriptid=\d+)"">" & description & "<").Groups(1).Value))
        Return Regex.Split(Net.WebUtility.HtmlDecode(Regex.Match(browser.Html, "<textarea[^>]*CodeEditor1[^>]*>\r?\n?([^<]*)</textarea>").Groups(1).Value), "\r?\n")
    End Function

    <Fact>
    Public Sub AnExportedGameIsImportedAgain()
        Dim browser = Site.SignIn()
        Dim name = "Export" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = CreateGame(browser, name, "NumericTextBoxMaxSlots", "64", "CheckBoxEnableWebConsole", "on")
        ' Its sub-items: a config file, a script of three lines (kept as three lines) and a mod.
        browser.Open("Interface/GameHosting/CreateGameConfigFile.aspx?gameid=" & id)
        browser.Post("save", "TextBoxRelativePath", "cfg/export.cfg", "CodeEditor1", "hostname exported")
        browser.Open("Interface/GameHosting/CreateGameScript.aspx?gameid=" & id)
        browser.Post("save", "TextBoxDescription", "Lines", "CodeEditor1", "echo one" & vbCrLf & "echo two" & vbCrLf & "echo three")
        Assert.Equal({"echo one", "echo two", "echo three"}, ScriptLines(browser, id, "Lines"))
        browser.Open("Interface/GameHosting/CreateGameMod.aspx?gameid=" & id)
        browser.Post("save", "TextBoxModName", name & " mod")
        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & id)
        Dim exported = browser.Post("export")
        Assert.Contains(">" & name & "<", exported)

        browser.Open("Interface/GameHosting/GameImportDialog.aspx")
        browser.PostFile("ButtonImport", "FileUploadGameConfiguration", "game.xml", "<NotAGame />")
        Assert.Contains("The file is not an exported game.", browser.Html)
        browser.Open("Interface/GameHosting/GameImportDialog.aspx")
        Assert.Contains(">ConfigFiles</label>", browser.Html)
        Assert.Contains(">Scripts</label>", browser.Html)
        browser.PostFile("ButtonImport", "FileUploadGameConfiguration", "game.xml", exported.Replace(">" & name & "<", ">" & name & " copy<"),
            "PlaceHolderImportFeatures_2", "on", "PlaceHolderImportFeatures_32", "on")
        Assert.Contains("The game " & name & " copy has been imported.", browser.Html)

        ' The games list shows its first page only; the copy's id is read from the store.
        Dim copyId = Regex.Match(IO.File.ReadAllText(IO.Path.Combine(Site.Data, "TCAdmin.GameHosting.SDK.Objects.Game.xml")), "<Object Id=""(\d+)"">(?:(?!</Object>).)*>" & name & " copy<", RegexOptions.Singleline).Groups(1).Value
        Assert.NotEqual(id, copyId)
        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & copyId)
        Assert.Contains("value=""64""", browser.Html)
        Assert.Matches("<input id=""[^""]*CheckBoxEnableWebConsole""[^>]*checked", browser.Html)
        ' With the features ticked only: its config file and script, not its mod.
        browser.Open("Interface/GameHosting/GameConfigFiles.aspx?gameid=" & copyId)
        Assert.Contains("cfg/export.cfg", browser.Html)
        Assert.Equal({"echo one", "echo two", "echo three"}, ScriptLines(browser, copyId, "Lines"))
        browser.Open("Interface/GameHosting/GameMods.aspx?gameid=" & copyId)
        Assert.DoesNotContain(name & " mod", browser.Html)
    End Sub

    <Fact>
    Public Sub TheQueryToolReportsAServerThatDoesNotRespond()
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/GameQueryTool.aspx")
        browser.Post("ButtonQuery", "TextBoxGameServerIp", "127.0.0.1", "NumericTextBoxQueryPort", "27015")
        Assert.Contains("The game server 127.0.0.1:27015 did not respond.", browser.Html)
    End Sub

    <Fact>
    Public Sub AGameToolRunsOverTwoServicesAsATaskWithAStepEach()
        Dim browser = Site.SignIn()
        Dim prepared = GameServicesTests.Prepare(browser)
        Dim ids = {GameServicesTests.CreateService(browser, prepared, "One"), GameServicesTests.CreateService(browser, prepared, "Two")}
        Dim files = IO.Directory.CreateDirectory(IO.Path.Combine(Site.Servers, prepared.ServerId, "Files")).FullName
        IO.File.WriteAllText(IO.Path.Combine(files, "tools.txt"), "patched")
        browser.Open("Interface/GameHosting/CreateGameUpdate.aspx?gameid=" & prepared.GameId)
        browser.Post("save", "TextBoxUpdateName", "Tools patch", "TextBoxLinFile", "/Files/tools.txt", "TextBoxExtractPath", "bin")

        browser.Open("Interface/GameHosting/GameTools.aspx")
        browser.Change("DropDownListTool", "2")
        browser.Change("DropDownList2Game", prepared.GameId)
        browser.Post("save", "ListBox2Servers", prepared.ServerId, "ListBox2Updates", Nothing)
        Assert.Contains("The tool has run; its task is in the task manager.", browser.Html)
        For Each id In ids
            Assert.Equal("patched", IO.File.ReadAllText(IO.Path.Combine(Site.Servers, prepared.ServerId, "Services", id, "bin", "tools.txt")))
        Next
        ' The update is not reinstallable: the services that have it are left out.
        browser.Post("save", "ListBox2Servers", prepared.ServerId, "ListBox2Updates", Nothing)
        Assert.Contains("No service matches the choices.", browser.Html)

        browser.Open("Interface/TaskScheduler/TaskManager.aspx")
        If browser.Html.Contains("Servers1$AdvancedDropDownList1$AdvancedDropDownList1") Then browser.PostBack("LinkButtonApply", "Servers1$AdvancedDropDownList1$AdvancedDropDownList1", prepared.ServerId)
        Dim tasks = Regex.Matches(browser.Html, "href=""#(\d+)""[^>]*>Batch update</a>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
        Assert.Single(tasks)
        browser.Open("Interface/TaskScheduler/TaskLog.aspx?taskid=" & tasks(0))
        Assert.Equal(2, Regex.Matches(browser.Html, ">Update [^<]* - 127\.0\.0\.1:\d+</span></div>\s*\[[^\]]*\] [^<]*: the update Tools patch has been installed\.<").Count)
    End Sub

    <Fact>
    Public Sub AMailTemplateChosenOnTheGameFormIsKept()
        Dim browser = Site.SignIn()
        Dim name = "Mail" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim templateId = MailTemplatesTests.CreateTemplate(browser, name, "Installed", "Your server is ready.")
        Dim id = CreateGame(browser, name, "DropDownListInstallUserTemplate", templateId)
        Dim chosen = Function(list As String) Regex.Match(browser.Html, list & """[^>]*>(?:(?!</select>)[\s\S])*<option selected=""selected"" value=""(\d*)"">").Groups(1).Value
        Assert.Equal(templateId, chosen("DropDownListInstallUserTemplate"))
        Assert.Contains(">" & name & "</option>", browser.Html)
        browser.Post("save", "DropDownListInstallUserTemplate", "", "DropDownListReinstallAdminTemplate", templateId)
        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & id)
        Assert.Equal("", chosen("DropDownListInstallUserTemplate"))
        Assert.Equal(templateId, chosen("DropDownListReinstallAdminTemplate"))
    End Sub

    <Fact>
    Public Sub AGameTakesTheSettingsAndItemsOfTheTemplatesChosen()
        Dim browser = Site.SignIn()
        Dim name = "Tpl" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim templateId = CreateGame(browser, name, "CheckBoxIsGameTemplate", "on", "NumericTextBoxGamePort", "27100", "TextBoxDefaultCmdLine", "+template")
        browser.Open("Interface/GameHosting/CreateGameScript.aspx?gameid=" & templateId)
        browser.Post("save", "TextBoxDescription", name & " script")
        Dim id = CreateGame(browser, name & "b", "NumericTextBoxGamePort", "27015", "TextBoxDefaultCmdLine", "+own",
            "DropDownListGamePortsTemplate", templateId, "DropDownListScriptsTemplate", templateId)
        Assert.Contains("value=""27100""", browser.Html)
        Assert.Contains("+own", browser.Html)
        Assert.Matches("<input id=""[^""]*CheckBoxIsGameTemplate""(?![^>]*checked)", browser.Html)
        ' Saved again with the same choice, the game keeps its own changes and takes no second copy.
        browser.Post("save", "NumericTextBoxGamePort", "27200")
        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & id)
        Assert.Contains("value=""27200""", browser.Html)
        browser.Open("Interface/GameHosting/GameScripts.aspx?gameid=" & id)
        Assert.Single(Regex.Matches(browser.Html, ">" & name & " script<"))
    End Sub
End Class
