''' <summary>J15: a game service's restart and script tasks, kept with the task scheduler's recurring tasks and run when due through the monitor stand-in.</summary>
<Collection("Site")>
Public Class ServiceTasksTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>
    ''' A service of a new game on a new server, put in the store as the create form keeps it, its
    ''' folder made; the site is restarted to read it. Returns its id and its folder on this machine.
    ''' </summary>
    Friend Shared Function CreateService(site As Site, ParamArray gameFields As String()) As (Id As String, Folder As String)
        Dim browser = site.SignIn()
        Dim gameId = GamesTests.CreateGame(browser, "Tasked" & Guid.NewGuid().ToString("N").Substring(0, 8), gameFields)
        browser.Open("Interface/Base/CreateServer.aspx")
        Dim serverName = "Host " & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Post("save", "TextBoxServerName", serverName, "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
        Dim servers = XDocument.Load(IO.Path.Combine(site.Data, "TCAdmin.SDK.Objects.Server.xml")).Root.Elements("Object")
        Dim serverId = servers.First(Function(o) o.Elements("Value").Any(Function(v) v.Value = serverName)).Attribute("Id").Value
        Dim file = IO.Path.Combine(site.Data, "TCAdmin.GameHosting.SDK.Objects.Service.xml")
        Dim document = If(IO.File.Exists(file), XDocument.Load(file), New XDocument(New XElement("Objects", New XAttribute("Class", "TCAdmin.GameHosting.SDK.Objects.Service"))))
        Dim id = document.Root.Elements("Object").Select(Function(o) CInt(o.Attribute("Id"))).DefaultIfEmpty(0).Max() + 1
        Dim values = {"UserId", "1", "GameId", gameId, "ServerId", serverId, "Name", "Service " & id, "IpAddress", "127.0.0.1", "GamePort", "27015"}
        document.Root.Add(New XElement("Object", New XAttribute("Id", id),
            Enumerable.Range(0, values.Length \ 2).Select(Function(i) New XElement("Value", New XAttribute("Name", values(2 * i)), values(2 * i + 1)))))
        document.Save(file)
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(site.Servers, serverId, "Services", id.ToString())).FullName
        site.Restart()
        Return (id.ToString(), folder)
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
