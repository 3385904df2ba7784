Imports System.Net

''' <summary>J13/J14: the grids' edit forms of a mod's lines, a game's predefined command lines and the service's command lines.</summary>
<Collection("Site")>
Public Class GameEditorsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    Private Shared Function NewName(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Makes a mod of a new game and opens its form.</summary>
    Private Shared Function OpenNewMod(browser As Browser) As String
        Dim gameId = GamesTests.CreateGame(browser, NewName("Lines"))
        Dim name = NewName("Mod")
        browser.Open($"Interface/GameHosting/CreateGameMod.aspx?gameid={gameId}")
        browser.Post("save", "TextBoxModName", name)
        Dim modUrl = WebUtility.HtmlDecode(Regex.Match(browser.Html, "href=""([^""]*\?gameid=" & gameId & "&amp;modid=\d+)"">" & name & "<").Groups(1).Value)
        browser.Open(modUrl)
        Return modUrl
    End Function

    <Fact>
    Public Sub AModsAddAndRemoveLinesAreKept()
        Dim browser = Site.SignIn()
        Dim modUrl = OpenNewMod(browser)
        browser.Post("GridAddLines$TabToolBar1$RadToolBar1$new")
        browser.Post("ButtonApply", "TextBoxFile", "server.cfg", "TextBoxAddLine", "sv_pure 1", "DropDownListPosition", "4", "TextBoxFindLine", "hostname")
        browser.Post("GridRemoveLines$TabToolBar1$RadToolBar1$new")
        browser.Post("ButtonApply", "TextBoxFile", "server.cfg", "TextBoxFindLine", "sv_cheats 1")
        Assert.Contains("<td>sv_pure 1</td>", browser.Html)
        Assert.DoesNotContain("ButtonApply", browser.Html)

        ' Edited in its form, which shows it; the other line is deleted.
        browser.PostBack("GridAddLines\$WebGrid\$r0\$EditButton")
        Assert.Contains("value=""sv_pure 1""", browser.Html)
        Assert.Matches("<option selected=""selected"" value=""4"">AfterLine", browser.Html)
        browser.Post("ButtonApply", "TextBoxAddLine", "sv_pure 2")
        browser.PostBack("GridRemoveLines\$WebGrid\$r0\$EditButton")
        browser.Post("ButtonDelete")

        Site.Restart()
        browser = Site.SignIn()
        browser.Open(modUrl)
        Assert.Contains("<td>AfterLine</td><td>sv_pure 2</td>", browser.Html)
        Assert.DoesNotContain("sv_cheats", browser.Html)
    End Sub

    <Fact>
    Public Sub APredefinedCommandLineIsOfferedToTheGamesServices()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("CmdLines"))
        browser.Post("GridCmdLines$TabToolBar1$RadToolBar1$new")
        browser.Post("ButtonApply", "TextDescription", "Eight players", "TextBoxCmdLine", "+maxplayers 8 +port $[GamePort]")
        Assert.Contains("<td>Eight players</td>", browser.Html)

        Dim serviceId = GamePagesTests.StoreService(Site, gameId)
        browser = Site.SignIn()
        browser.Open("Interface/GameHosting/ServiceCmdLine.aspx?serviceid=" & serviceId)
        Assert.Contains("<td>+maxplayers 8 +port $[GamePort]</td>", browser.Html)
        browser.PostBack("GridPredefCmdLines\$WebGrid\$r0\$EditButton")
        browser.Post("ButtonApply")
        Dim commandLine As String = Nothing
        Site.Restart(Sub(data) commandLine = XDocument.Load(IO.Path.Combine(data, "TCAdmin.GameHosting.SDK.Objects.Service.xml")).Root.Elements("Object").
            Single(Function(o) o.Attribute("Id").Value = serviceId).Elements("Value").Single(Function(v) v.Attribute("Name").Value = "CustomCommandLine").Value)
        Assert.Equal("+maxplayers 8 +port $[GamePort]", commandLine)
    End Sub

    <Fact>
    Public Sub ACustomCommandLineIsBuiltFromTheParameterTemplatesAndNeedsItsRequiredValues()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Params"))
        browser.Open($"Interface/GameHosting/CreateGameCustomVariable.aspx?gameid={gameId}")
        browser.Post("save", "TextBoxVariableName", "Map", "CheckBoxCmdLineParameter", "on", "CheckBoxRequired", "on", "TextBoxRequiredMessage", "Pick a map.",
            "TextBoxLabel", "Map", "TextBoxCustomCmdLineTemplate", "+map ![Map]")
        Dim serviceId = GamePagesTests.StoreService(Site, gameId)
        browser = Site.SignIn()
        browser.Open("Interface/GameHosting/ServiceCmdLine.aspx?serviceid=" & serviceId)
        browser.Post("GridCustomCmdLines$TabToolBar1$RadToolBar1$new")

        ' Left empty, the required value keeps the form open with its message, and nothing is kept.
        browser.Post("ButtonApply", "TextBoxDescription", "Dust")
        Assert.Contains("Pick a map.", browser.Html)
        Assert.Contains("ButtonApply", browser.Html)
        browser.Post("ButtonApply", "TextBox1", "de_dust")
        Assert.Contains("<td>Dust</td><td>+map de_dust</td>", browser.Html)
        Assert.DoesNotContain("ButtonApply", browser.Html)
    End Sub

    <Fact>
    Public Sub AModsLineIsItsOwnGoesWithItAndCancelKeepsNothing()
        Dim browser = Site.SignIn()
        Dim modUrl = OpenNewMod(browser)
        browser.Post("GridRemoveLines$TabToolBar1$RadToolBar1$new")
        browser.Post("ButtonApply", "TextBoxFile", "server.cfg", "TextBoxFindLine", "rcon_password x")
        browser.Post("GridRemoveLines$TabToolBar1$RadToolBar1$new")
        browser.Post("ButtonCancel", "TextBoxFindLine", "sv_lan 1")
        Assert.Contains("rcon_password x", browser.Html)
        Assert.DoesNotContain("sv_lan", browser.Html)

        OpenNewMod(browser)
        Assert.DoesNotContain("rcon_password", browser.Html)

        ' Deleted with its mod (a later mod may take its id).
        browser.Open(modUrl)
        browser.Post("delete")
        Site.Restart(Sub(data) Assert.DoesNotContain("rcon_password", IO.File.ReadAllText(IO.Path.Combine(data, "TCAdmin.GameHosting.SDK.Objects.ModRemoveLine.xml"))))
    End Sub

    <Fact>
    Public Sub AQueryMonitoringRuleNeedsItsVariableAndIsKeptWithTheGame()
        Dim browser = Site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, NewName("Rules"))
        browser.Open("Interface/GameHosting/GameQueryMonitoring.aspx?gameid=" & gameId)
        browser.Post("GridRules$TabToolBar1$RadToolBar1$new")
        browser.Post("ButtonApply", "TextBoxRuleValue", "1")
        Assert.Contains("The rule name is required.", browser.Html)
        browser.Post("ButtonApply", "TextBoxRuleName", "sv_cheats", "DropDownListOperator", "<>")
        Assert.Contains("<td>sv_cheats</td><td>&lt;&gt;</td><td>1</td>", browser.Html)

        Site.Restart()
        browser = Site.SignIn()
        browser.Open("Interface/GameHosting/GameQueryMonitoring.aspx?gameid=" & gameId)
        Assert.Contains("<td>sv_cheats</td>", browser.Html)
    End Sub
End Class
