Imports System.Net

''' <summary>J13: a game's sub-lists (custom variables, maps, mods, scripts, updates) and their forms.</summary>
<Collection("Site")>
Public Class GameItemsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Each kind: its create page, its list, and the field of its name on the form.</summary>
    Private Shared ReadOnly Kinds As String()() = {
        New String() {"CreateGameCustomVariable", "GameCustomVariables", "TextBoxVariableName"},
        New String() {"CreateGameMap", "GameMaps", "TextBoxMapPackName"},
        New String() {"CreateGameMod", "GameMods", "TextBoxModName"},
        New String() {"CreateGameScript", "GameScripts", "TextBoxDescription"},
        New String() {"CreateGameUpdate", "GameUpdates", "TextBoxUpdateName"}}

    Private Shared Function NewName(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Adds an item through the create page and returns the address of its edit page, read off the list.</summary>
    Private Shared Function AddItem(browser As Browser, kind As String(), gameId As String, name As String) As String
        browser.Open($"Interface/GameHosting/{kind(0)}.aspx?gameid={gameId}")
        browser.Post("save", kind(2), name)
        Assert.EndsWith($"/Interface/GameHosting/{kind(1)}.aspx", browser.Url.AbsolutePath)
        Return WebUtility.HtmlDecode(Regex.Match(browser.Html, "href=""([^""]*\?gameid=" & gameId & "&amp;\w+=\d+)"">" & name & "<").Groups(1).Value)
    End Function

    <Fact>
    Public Sub EachKindIsAddedEditedAndListed()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Items"))
        Dim edited As New List(Of String())
        For Each kind In Kinds
            Dim name = NewName("Item")
            Dim editUrl = AddItem(browser, kind, gameId, name)
            Assert.NotEmpty(editUrl)
            browser.Open(editUrl)
            Assert.Contains("value=""" & name & """", browser.Html)
            browser.Post("save", kind(2), name & "b")
            Assert.Contains("The changes have been saved.", browser.Html)
            edited.Add({kind(1), name & "b"})
        Next

        Site.Restart()
        browser = Site.SignIn()
        For Each item In edited
            browser.Open($"Interface/GameHosting/{item(0)}.aspx?gameid={gameId}")
            Assert.Contains(">" & item(1) & "<", browser.Html)
        Next
    End Sub

    <Fact>
    Public Sub AnItemBelongsToItsGameAndGoesWithIt()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Owner"))
        Dim otherId = GamesTests.CreateGame(browser, NewName("Other"))
        Dim mapName = NewName("Map")
        Dim mapUrl = AddItem(browser, Kinds(1), gameId, mapName)
        Dim variableUrl = AddItem(browser, Kinds(0), gameId, NewName("Var"))

        ' The other game neither lists nor opens the first game's map.
        browser.Open("Interface/GameHosting/GameMaps.aspx?gameid=" & otherId)
        Assert.DoesNotContain(mapName, browser.Html)
        browser.Open(mapUrl.Replace("gameid=" & gameId, "gameid=" & otherId))
        Assert.DoesNotContain("TextBoxMapPackName", browser.Html)

        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & gameId)
        browser.Post("delete")
        For Each url In {mapUrl, variableUrl}
            browser.Open(url)
            Assert.DoesNotContain("$TextBox", browser.Html)
        Next
    End Sub

    <Fact>
    Public Sub AnItemWithoutItsNameIsRefused()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Refuse"))
        browser.Open("Interface/GameHosting/CreateGameMod.aspx?gameid=" & gameId)
        browser.Post("save", "TextBoxModName", " ", "TextBoxComments", "no name")
        Assert.EndsWith("/Interface/GameHosting/CreateGameMod.aspx", browser.Url.AbsolutePath)
        Assert.Matches("<span id=""[^""]*RequiredFieldValidatorModName""(?![^>]*display:none)[^>]*>The mod name is required.<", browser.Html)
        browser.Open("Interface/GameHosting/GameMods.aspx?gameid=" & gameId)
        Assert.Contains("No records to display.", browser.Html)
    End Sub

    <Fact>
    Public Sub AnEnabledMailTemplateNeedsItsSubjectsAndIsKept()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Mail"))
        browser.Open("Interface/GameHosting/GameMailTemplates.aspx?gameid=" & gameId)
        browser.Post("save", "CheckBoxEnableCustomInstallTemplate", "on", "MailTemplateUserInstall$TextBoxSubject", "Welcome")
        Assert.Matches("<span id=""[^""]*MailTemplateAdminInstall_RequiredFieldValidatorSubject""(?![^>]*display:none)", browser.Html)
        Assert.DoesNotContain("The changes have been saved.", browser.Html)

        ' The reinstall kind is not enabled: its subjects may stay empty.
        browser.Post("save", "CheckBoxEnableCustomInstallTemplate", "on", "MailTemplateUserInstall$TextBoxSubject", "Welcome", "MailTemplateAdminInstall$TextBoxSubject", "New server")
        Assert.Contains("The changes have been saved.", browser.Html)
        browser.Open("Interface/GameHosting/GameMailTemplates.aspx?gameid=" & gameId)
        Assert.Contains("value=""New server""", browser.Html)
        Assert.Matches("<input id=""[^""]*CheckBoxEnableCustomInstallTemplate""[^>]*checked", browser.Html)
        Assert.DoesNotMatch("<input id=""[^""]*CheckBoxEnableCustomReinstallTemplate""[^>]*checked", browser.Html)
    End Sub

    <Fact>
    Public Sub KeysAreImportedOneALine()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Keys"))
        browser.Open("Interface/GameHosting/GameKeys.aspx?gameid=" & gameId)
        browser.PostBack("LinkButtonImport", "TextBoxKeys", "KEY-ONE" & vbCrLf & vbCrLf & "  KEY-TWO  " & vbCrLf)
        Assert.Contains(">KEY-ONE<", browser.Html)
        Assert.Contains(">KEY-TWO<", browser.Html)
        Assert.Contains("2 items", browser.Html)
    End Sub

    <Fact>
    Public Sub AFileSystemPermissionIsAddedAndKept()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Files"))
        browser.Open("Interface/GameHosting/GameFileSystemPermissions.aspx?gameid=" & gameId)
        browser.PostBack("RadTreeViewVirtualDirectories", "__EVENTARGUMENT", "new:Name:0")
        browser.Post("save", "TextBoxFileNames", "")
        Assert.Matches("<span id=""[^""]*RequiredFieldValidatorFileNames""(?![^>]*display:none)", browser.Html)
        browser.Post("save", "TextBoxFileNames", "*.cfg;*.ini", "CheckBoxFilePermissionWrite", "on")
        Assert.Contains("The file system permissions have been saved.", browser.Html)

        browser.Open("Interface/GameHosting/GameFileSystemPermissions.aspx?gameid=" & gameId)
        browser.PostBack("RadTreeViewVirtualDirectories", "__EVENTARGUMENT", "rule:0:0")
        Assert.Contains("value=""*.cfg;*.ini""", browser.Html)
        Assert.Matches("<input id=""[^""]*CheckBoxFilePermissionWrite""[^>]*checked", browser.Html)
    End Sub

    <Fact>
    Public Sub TheDefaultVariablesAreListedReadOnly()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Defaults"))
        browser.Open("Interface/GameHosting/GameCustomVariables.aspx?gameid=" & gameId)
        ' Plain cells, with no link to a form.
        Assert.Contains("<td>QueryPort</td><td>The game server&#39;s query port.</td>", browser.Html)
    End Sub
End Class
