''' <summary>J15: a game service's restart and script tasks, kept with the task scheduler's recurring tasks and run when due through the monitor stand-in.</summary>
<Collection("Site")>
Public Class ServiceTasksTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>
    ''' A service of a new game (with the game's fields given) on a new server for the administrator,
    ''' made by the create game server form; returns its id and its folder on this machine.
    ''' </summary>
    Friend Shared Function CreateService(site As Site, ParamArray gameFields As String()) As (Id As String, Folder As String)
        Dim browser = site.SignIn()
        Dim name = "Tasked" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", "TextBoxServerName", name, "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
        Dim gameId = GamesTests.CreateGame(browser, name, {"DropDownOperatingSystem", "2", "CheckBoxShowInCreateList", "on", "NumericTextBoxGamePort", "27015"}.Concat(gameFields).ToArray())
        browser.Open("Interface/GameHosting/CreateGameVoiceServer.aspx?gameid=" & gameId)
        Dim serverId = Regex.Match(browser.Html, "<option (?:selected=""selected"" )?value=""(\d+)"">" & name & "<").Groups(1).Value
        Dim userId = Regex.Match(browser.Html, "<option (?:selected=""selected"" )?value=""(\d+)"">" & site.User & "<").Groups(1).Value
        browser.Post("save", "UsersOwner$AdvancedDropDownList1$AdvancedDropDownList1", userId,
            "ServersGameServerDedicatedServer$AdvancedDropDownList1$AdvancedDropDownList1", serverId, "CheckBoxStartGameServerAfterCreation", Nothing)
        Assert.EndsWith("/Interface/GameHosting/ServiceHome.aspx", browser.Url.AbsolutePath)
        Dim id = Regex.Match(browser.Url.Query, "serviceid=(\d+)").Groups(1).Value
        Return (id, IO.Path.Combine(site.Servers, serverId, "Services", id))
    End Function

    <Fact>
    Public Sub ARestartTaskIsCreatedAndRestartsTheServiceWhenDue()
        Dim service = CreateService(Site)
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/CreateRestartServiceTask.aspx?serviceid=" & service.Id)
        browser.Post("save")
        Assert.Matches("<span id=""[^""]*RequiredFieldValidatorName""(?![^>]*display:none)", browser.Html)
        Dim name = "Restart " & Guid.NewGuid().ToString("N")
        browser.Post("save", "TextBoxName", name, "DropDownListAction", "restart")
        Assert.EndsWith("/Interface/GameHosting/ServiceHome.aspx", browser.Url.AbsolutePath)

        ' Due now (a one-time trigger from the form's time): the scheduler restarts the service within seconds.
        Dim store = IO.Path.Combine(Site.Data, "TCAdmin.GameHosting.SDK.Objects.Service.xml")
        Dim running = False
        For attempt = 1 To 30
            Dim stored = XDocument.Load(store).Root.Elements("Object").First(Function(o) o.Attribute("Id").Value = service.Id)
            running = stored.Elements("Value").Any(Function(v) v.Attribute("Name").Value = "Status" AndAlso v.Value = "Running")
            If running Then Exit For
            Threading.Thread.Sleep(1000)
        Next
        Assert.True(running, "the restart task did not run")

        Dim taskId = Regex.Match(IO.File.ReadAllText(IO.Path.Combine(Site.Data, "TCAdmin.TaskScheduler.SDK.Objects.RecurringTask.xml")), "<Object Id=""(\d+)"">(?:(?!</Object>).)*" & name, RegexOptions.Singleline).Groups(1).Value
        browser.Open("Interface/GameHosting/ServiceTaskRedirect.aspx?rtaskid=" & taskId & "&serviceid=" & service.Id)
        Assert.EndsWith("/Interface/GameHosting/EditRestartServiceTask.aspx", browser.Url.AbsolutePath)
        Assert.Contains(name, browser.Html)
    End Sub
End Class
