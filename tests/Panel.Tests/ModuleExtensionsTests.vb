''' <summary>The game hosting module's parts of the base forms, and the settings controls of the recurring tasks' actions.</summary>
<Collection("Site")>
Public Class ModuleExtensionsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub AFileServersGameHostingSettingsAreSavedAndShownAgain()
        Dim browser = Site.SignIn()
        Dim name = "Files " & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateFileServer.aspx")
        browser.Post("save", "TextBoxName", name, "TextBoxFtpIp", "127.0.0.1", "CheckBoxEnableGameDownload", "on", "TextBoxPathToGameFiles", "/games/files",
                     "CheckBoxEnableFastDownload", "on", "TextBoxFastDownloadUrl", "http://127.0.0.1/fastdl")
        Dim id = Regex.Match(browser.Html, "fileserverid=(\d+)""[^>]*>" & name & "<").Groups(1).Value
        Site.Restart()
        browser = Site.SignIn()
        browser.Open("Interface/Base/EditFileServer.aspx?fileserverid=" & id)
        Assert.Matches("id=""[^""]*CheckBoxEnableGameDownload""[^>]*checked", browser.Html)
        Assert.Contains("value=""/games/files""", browser.Html)
        Assert.Contains("value=""http://127.0.0.1/fastdl""", browser.Html)
        ' Unticked and saved again, it stays unticked; the other module's values stay.
        browser.Post("save", "CheckBoxEnableGameDownload", Nothing)
        Assert.Contains("The file server has been saved.", browser.Html)
        browser.Open("Interface/Base/EditFileServer.aspx?fileserverid=" & id)
        Assert.DoesNotMatch("id=""[^""]*CheckBoxEnableGameDownload""[^>]*checked", browser.Html)
        Assert.Contains("value=""http://127.0.0.1/fastdl""", browser.Html)
    End Sub

    <Fact>
    Public Sub AMassEmailToServicesGoesToTheUsersOfTheServicesOnTheServerChosen()
        Dim browser = Site.SignIn()
        Dim servers = {NewServer(browser).Id, NewServer(browser).Id}
        Dim users = New List(Of String)()
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", "Players " & Guid.NewGuid().ToString("N"))
        For Each server In servers
            Dim name = "s" & Guid.NewGuid().ToString("N").Substring(0, 8)
            browser.Open("Interface/Base/CreateUser.aspx")
            browser.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "TextBoxPrimaryEmail", name & "@example.com")
            users.Add(name)
        Next
        ' A service of each user, each on its server (the users found by name in the store).
        Site.Restart(Sub(data)
                         Dim people As New Xml.XmlDocument()
                         people.Load(IO.Path.Combine(data, "TCAdmin.SDK.Objects.User.xml"))
                         users = users.Select(Function(u) people.SelectSingleNode("/Objects/Object[Value[@Name='UserName']='" & u & "']/@Id").Value).ToList()
                         Dim file = IO.Path.Combine(data, "TCAdmin.GameHosting.SDK.Objects.Service.xml")
                         Dim store As New Xml.XmlDocument()
                         If IO.File.Exists(file) Then store.Load(file) Else store.LoadXml("<Objects />")
                         For i = 0 To 1
                             Dim service = store.CreateElement("Object")
                             service.SetAttribute("Id", (9000 + CInt(servers(i))).ToString())
                             service.InnerXml = $"<Value Name=""UserId"">{users(i)}</Value><Value Name=""ServerId"">{servers(i)}</Value>"
                             store.DocumentElement.AppendChild(service)
                         Next
                         store.Save(file)
                     End Sub)
        browser = Site.SignIn()
        browser.Open("Interface/Base/MassEmail.aspx")
        browser.Post("save", "DropDownListEmailType", "service")
        ' No game chosen (a browser posts nothing for a list with nothing chosen).
        browser.Post("save", "ListBoxServers", servers(0), "ListBoxGames", Nothing, "TextBoxSubject", "Maintenance", "TextBoxTextBody", "The server restarts tonight.", "CheckBoxDisableEmail", "on")
        Assert.Contains("The message has been given to 1 users.", browser.Html)
        Array.ForEach(servers, Sub(id) DeleteServer(browser, id))
    End Sub

    ''' <summary>Creates a server; returns its id and its disk's folder. The test deletes it at its end (DeleteServer), as the servers list shows a page of them.</summary>
    Private Function NewServer(browser As Browser) As (Id As String, Disk As String)
        Dim name = "Host " & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", "TextBoxServerName", name, "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
        ' The servers list shows a page of them; the new server picker of the virtual servers lists all.
        browser.Open("Interface/Base/VirtualServers.aspx")
        Dim id = Regex.Match(browser.Html, "value=""(\d+)""[^>]*>" & name & "<").Groups(1).Value
        Return (id, IO.Path.Combine(Site.Servers, id))
    End Function

    Private Shared Sub DeleteServer(browser As Browser, id As String)
        browser.Open("Interface/Base/EditServer.aspx?serverid=" & id)
        browser.Post("delete")
    End Sub

    ''' <summary>Opens a new recurring task, due now, with the action form on the kind of action given.</summary>
    Private Shared Sub ChooseAction(browser As Browser, kind As String)
        browser.Open("Interface/TaskScheduler/CreateRecurringTask.aspx")
        browser.Change("DropDownListType", "0")
        browser.Change("DropDownListUserControls", "~/Interface/Base/UserControls/" & kind & ".ascx")
    End Sub

    ''' <summary>Adds the chosen action on the server with its settings given as pairs and saves the task; returns the log of its run.</summary>
    Private Function RunAction(browser As Browser, serverId As String, ParamArray settings As String()) As String
        Dim name = "Action " & Guid.NewGuid().ToString("N")
        browser.Post("ButtonApply", {"Servers$AdvancedDropDownList1$AdvancedDropDownList1", serverId}.Concat(settings).ToArray())
        browser.Post("save", "TextBoxName", name)
        Assert.EndsWith("/Interface/TaskScheduler/RecurringTasks.aspx", browser.Url.AbsolutePath)
        For attempt = 1 To 30
            browser.Open("Interface/TaskScheduler/TaskManager.aspx")
            Dim run = Regex.Match(browser.Html, "href=""#(\d+)""[^>]*>" & name & "</a>")
            ' The task is listed before its steps have run: its log once it has ended (completed or failed).
            If run.Success AndAlso XDocument.Load(IO.Path.Combine(Site.Data, "TCAdmin.TaskScheduler.SDK.Objects.Task.xml")).Root.Elements("Object").
                    First(Function(o) o.Attribute("Id").Value = run.Groups(1).Value).Elements("Value").
                    Any(Function(v) v.Attribute("Name").Value = "Status" AndAlso (v.Value = "2" OrElse v.Value = "4")) Then
                Return browser.Open("Interface/TaskScheduler/TaskLog.aspx?taskid=" & run.Groups(1).Value)
            End If
            Threading.Thread.Sleep(1000)
        Next
        Throw New Xunit.Sdk.XunitException(name & " did not run")
    End Function

    <Fact>
    Public Sub ARecurringDeleteLogsActionDeletesTheServersOldLogs()
        Dim browser = Site.SignIn()
        Dim server = NewServer(browser)
        Dim logs = IO.Directory.CreateDirectory(IO.Path.Combine(server.Disk, "Monitor", "Logs")).FullName
        Dim old = IO.Path.Combine(logs, "old.log"), recent = IO.Path.Combine(logs, "recent.log")
        IO.File.WriteAllText(old, "old")
        IO.File.SetLastWriteTimeUtc(old, Date.UtcNow.AddDays(-10))
        IO.File.WriteAllText(recent, "recent")
        ChooseAction(browser, "ProcessDeleteLogs")
        Dim log = RunAction(browser, server.Id, "NumericTextBoxDeleteDays", "7")
        Assert.Contains("1 log files older than 7 days have been deleted.", log)
        Assert.False(IO.File.Exists(old))
        Assert.True(IO.File.Exists(recent))
        DeleteServer(browser, server.Id)
    End Sub

    <Fact>
    Public Sub ACompressActionZipsTheFilesItsSettingsNameAndDeletesThemWhenAsked()
        Dim browser = Site.SignIn()
        Dim server = NewServer(browser)
        Dim files = IO.Directory.CreateDirectory(IO.Path.Combine(server.Disk, "files")).FullName
        IO.File.WriteAllText(IO.Path.Combine(files, "a.cfg"), "a")
        IO.File.WriteAllText(IO.Path.Combine(files, "b.cfg"), "b")
        IO.File.WriteAllText(IO.Path.Combine(files, "c.txt"), "c")
        ChooseAction(browser, "ProcessCompressConfig")
        ' The custom files' row shows once that source is chosen.
        Assert.DoesNotContain("TextBoxCustomFiles", browser.Html)
        browser.Change("DropDownListSource", "1")
        Dim log = RunAction(browser, server.Id, "TextBoxCustomFiles", "/files/*.cfg",
                            "TextBoxSavePath", "/backup", "TextBoxCompressedFileName", "configs", "CheckBoxDeleteOriginalFiles", "on")
        Assert.Contains("2 files have been compressed to /backup/configs.zip.", log)
        Using archive = IO.Compression.ZipFile.OpenRead(IO.Path.Combine(server.Disk, "backup", "configs.zip"))
            Assert.Equal({"a.cfg", "b.cfg"}, archive.Entries.Select(Function(e) e.Name).OrderBy(Function(n) n).ToArray())
        End Using
        Assert.Equal({"c.txt"}, IO.Directory.GetFiles(files).Select(Function(f) IO.Path.GetFileName(f)).ToArray())
        DeleteServer(browser, server.Id)
    End Sub
End Class
