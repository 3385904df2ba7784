''' <summary>J13: a game's config files, and the configuration editor's form built for one and drawn back by the form viewer.</summary>
<Collection("Site")>
Public Class GameConfigFilesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Makes a game and returns its id.</summary>
    Private Shared Function CreateGame(browser As Browser) As Integer
        Dim name = "Game" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/GameHosting/CreateGame.aspx")
        browser.Post("save", "TextBoxName", name, "TextBoxShortName", name.ToLowerInvariant())
        Return Integer.Parse(Regex.Match(browser.Url.Query, "gameid=(\d+)").Groups(1).Value)
    End Function

    ''' <summary>Makes a config file of the game with this template and returns its id, from its row link in the game's config files.</summary>
    Private Shared Function CreateConfigFile(browser As Browser, gameId As Integer, path As String, template As String) As String
        browser.Open("Interface/GameHosting/CreateGameConfigFile.aspx?gameid=" & gameId)
        browser.Post("save", "TextBoxRelativePath", path, "CodeEditor1", template)
        Assert.EndsWith("/Interface/GameHosting/GameConfigFiles.aspx", browser.Url.AbsolutePath)
        Dim found = Regex.Match(browser.Html, "configfileid=(\d+)""[^>]*>" & Regex.Escape(path) & "<")
        Assert.True(found.Success, path & " is not in the config files list")
        Return found.Groups(1).Value
    End Function

    ''' <summary>Opens the configuration editor of the config file with a new item of the type (its number in the type list) and saves it with the fields given.</summary>
    Private Shared Sub AddItem(browser As Browser, editor As String, itemType As Integer, ParamArray idsAndValues As String())
        browser.Open(editor)
        browser.Change("DropDownListItemType", itemType.ToString())
        browser.Post("save", idsAndValues)
        Assert.Contains("The item has been saved.", browser.Html)
    End Sub

    ''' <summary>The form viewer's part of the configuration editor (its preview).</summary>
    Private Shared Function Preview(browser As Browser) As String
        Return browser.Html.Substring(browser.Html.IndexOf("PanelViewerWrapper", StringComparison.Ordinal))
    End Function

    <Fact>
    Public Sub ConfigFileFormIsBuiltKeptAndDrawnBackByTheViewer()
        Dim browser = Site.SignIn()
        Dim gameId = CreateGame(browser)
        browser.Open("Interface/GameHosting/CreateGameConfigFile.aspx?gameid=" & gameId)
        browser.Post("save", "TextBoxDescription", "No path")
        Assert.Contains("The file's relative path is required.", browser.Html)
        browser.Open("Interface/GameHosting/GameConfigFiles.aspx?gameid=" & gameId)
        Assert.DoesNotContain("No path", browser.Html)

        Dim id = CreateConfigFile(browser, gameId, "cfg/server.cfg", "hostname ""$[HostName]""" & vbLf & "pvp $[Pvp]" & vbLf & "map ![Map]")
        Dim editor = "Interface/GameHosting/GameConfigFileFormBuilder.aspx?gameid=" & gameId & "&configfileid=" & id
        ' The item types by their number in the list: text box 0, check box 4, combo box 5.
        AddItem(browser, editor, 0, "DropDownListVariable", "HostName", "TextBoxLabel", "Server name", "NumericTextBoxMaxLength", "64")
        AddItem(browser, editor, 4, "DropDownListVariable", "Pvp", "TextBoxLabel", "Player versus player", "TextBoxCheckBoxText", "Enable PvP", "TextBoxOnValue", "1", "TextBoxOffValue", "0")
        ' The entries, as the item builder dialog writes them: value, text, exclusive, selected.
        AddItem(browser, editor, 5, "DropDownListVariable", "Map", "TextBoxLabel", "Start map", "HiddenFieldCustomItems", "de_dust,Dust,0,0" & vbLf & "de_aztec,Aztec,0,1")

        Site.Restart()
        browser = Site.SignIn()
        browser.Open(editor)
        Dim form = Preview(browser)
        Assert.Matches(">Server name</span></label>\s*</td>\s*<td class=""FieldValue"">\s*<input type=""text"" maxlength=""64""", form)
        Assert.Matches("(?s)>Player versus player</span>.*?<input [^>]*type=""checkbox""[^>]*/><label [^>]*>Enable PvP</label>", form)
        Assert.Matches("(?s)>Start map</span>.*?<select [^>]*>\s*<option value=""de_dust"">Dust</option>\s*<option selected=""selected"" value=""de_aztec"">Aztec</option>", form)
        ' The tree lists the three items, and an item opens with what was saved.
        browser.PostBack("RadTreeViewItems", "__EVENTARGUMENT", "1")
        Assert.Matches("<input [^>]*value=""Enable PvP""[^>]*TextBoxCheckBoxText""", browser.Html)

        ' The config file goes with its game.
        browser.Open("Interface/GameHosting/EditGame.aspx?gameid=" & gameId)
        browser.Post("delete")
        browser.Open("Interface/GameHosting/GameConfigFiles.aspx?gameid=" & gameId)
        Assert.DoesNotContain("cfg/server.cfg", browser.Html)
    End Sub

    <Fact>
    Public Sub AnItemIsDrawnOnlyUnderTheValuesOfItsParentVariable()
        Dim browser = Site.SignIn()
        Dim gameId = CreateGame(browser)
        Dim id = CreateConfigFile(browser, gameId, "pvp.cfg", "pvp $[Pvp]" & vbLf & "damage $[Damage]" & vbLf & "peace $[Peace]")
        Dim editor = "Interface/GameHosting/GameConfigFileFormBuilder.aspx?gameid=" & gameId & "&configfileid=" & id
        AddItem(browser, editor, 4, "DropDownListVariable", "Pvp", "TextBoxLabel", "PvP", "TextBoxOnValue", "1", "TextBoxOffValue", "0")
        ' The check box is not ticked at first, so its value is the off value.
        AddItem(browser, editor, 0, "DropDownListVariable", "Damage", "TextBoxLabel", "Damage", "DropDownListParentVariable", "Pvp", "TextBoxParentVariableValue", "1")
        AddItem(browser, editor, 0, "DropDownListVariable", "Peace", "TextBoxLabel", "Peace", "DropDownListParentVariable", "Pvp", "TextBoxParentVariableValue", "0")
        Dim form = Preview(browser)
        Assert.Contains(">PvP</span>", form)
        Assert.Contains(">Peace</span>", form)
        Assert.DoesNotContain(">Damage</span>", form)
    End Sub

    <Fact>
    Public Sub AnItemThatSetsNoVariableIsRefused()
        Dim browser = Site.SignIn()
        Dim gameId = CreateGame(browser)
        Dim id = CreateConfigFile(browser, gameId, "plain.cfg", "no variables here")
        browser.Open("Interface/GameHosting/GameConfigFileFormBuilder.aspx?gameid=" & gameId & "&configfileid=" & id)
        browser.Post("save", "TextBoxLabel", "Orphan")
        Assert.Contains("Select the variable this item sets.", browser.Html)
        ' A header sets none and is kept.
        browser.Change("DropDownListItemType", "9")
        browser.Post("save", "TextBoxLabel", "General")
        Assert.Contains("The item has been saved.", browser.Html)
        Assert.DoesNotContain(">Orphan<", Preview(browser))
        Assert.Contains(">General</span>", Preview(browser))
    End Sub
End Class
