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
End Class
