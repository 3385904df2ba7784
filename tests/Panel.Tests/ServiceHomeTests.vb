Imports System.IO

''' <summary>J14: a game service's home, its actions tab and the service grid's columns of the running process.</summary>
<Collection("Site")>
Public Class ServiceHomeTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub TheHomeWithoutAServiceShowsNone()
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/ServiceHome.aspx")
        Assert.DoesNotContain("An error occurred", browser.Html)
        Assert.DoesNotContain("LinkButtonStart", browser.Html)
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=999999")
        Assert.DoesNotContain("An error occurred", browser.Html)
    End Sub

    <Fact>
    Public Sub ASuspendedServiceIsNotStartedAndADeletedOneLosesItsFolder()
        Dim browser = Site.SignIn()
        Dim prepared = GameServicesTests.Prepare(browser)
        Dim id = GameServicesTests.CreateService(browser, prepared, "Actions")
        Dim folder = Path.Combine(Site.Servers, prepared.ServerId, "Services", id)
        Assert.True(Directory.Exists(folder))
        browser.PostBack("LinkButtonSuspendService")
        Assert.Contains("LinkButtonEnableService", browser.Html)
        browser.PostBack("LinkButtonStart")
        Assert.Contains(">Stopped<", browser.Html)
        Assert.Contains("The service is suspended and can't be started.", Net.WebUtility.HtmlDecode(browser.Html))
        ' A command for its console, which nothing runs to take, is not sent: the page says so.
        browser.Open("Interface/GameHosting/ServiceWebConsoleInput.aspx?serviceid=" & id)
        browser.Change("TextBoxCommand", "status")
        Assert.Contains("The service is not running: the command was not sent.", browser.Html)

        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonDeleteService")
        browser.Post("ButtonDeleteService")
        Assert.EndsWith("/Interface/GameHosting/GameServers.aspx", browser.Url.AbsolutePath)
        Assert.False(Directory.Exists(folder))
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        Assert.DoesNotContain("LinkButtonStart", browser.Html)
    End Sub

    <Fact>
    Public Sub AUserOpensHisServiceWithoutTheAdministratorsActionsAndAnothersIsRefused()
        Dim admin = Site.SignIn()
        Dim dana = GameServicesTests.Prepare(admin)
        Dim danas = GameServicesTests.CreateService(admin, dana, "Dana")
        ' carl's role opens the service home, its config files and file manager.
        Const hosting = "d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9:"
        Dim carl = RolesTests.CreateRoleAndUser(admin, hosting & "22", "on", hosting & "23", "on", hosting & "25", "on", hosting & "33", "on").UserName
        admin.Open("Interface/GameHosting/CreateGameVoiceServer.aspx?gameid=" & dana.GameId)
        Dim carls = GameServicesTests.CreateService(admin, (dana.ServerId, dana.GameId, dana.ConfigFileId, Regex.Match(admin.Html, "<option value=""(\d+)"">" & carl & "<").Groups(1).Value, carl), "Carl")

        Dim user = RolesTests.SignInAs(Site, carl)
        user.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & carls)
        Assert.Contains("LinkButtonStart", user.Html)
        For Each action In {"LinkButtonDetachService", "LinkButtonDeleteService", "LinkButtonChangeOwner", "LinkButtonSuspendService", "LinkButtonSetBillingInfo", "TRMoveService"}
            Assert.DoesNotContain(action, user.Html)
        Next
        For Each page In {"Interface/GameHosting/ServiceHome.aspx", "Interface/GameHosting/ServiceConfigFiles.aspx", "Interface/GameHosting/FileManager.aspx", "Public/FileSystem/StreamConsole.aspx"}
            Assert.StartsWith("403 ", Assert.Throws(Of Net.Http.HttpRequestException)(Function() user.Open(page & "?serviceid=" & danas)).Message)
        Next
        Assert.StartsWith("404 ", Assert.Throws(Of Net.Http.HttpRequestException)(Function() user.Open("Public/FileSystem/StreamConsole.aspx")).Message)
    End Sub

    <Fact>
    Public Sub AStartedServicesPidColumnShowsItsProcess()
        Dim browser = Site.SignIn()
        Dim prepared = GameServicesTests.Prepare(browser)
        Dim id = GameServicesTests.CreateService(browser, prepared, "Columns")
        Dim script = Path.Combine(Site.Servers, prepared.ServerId, "Services", id, "run.sh")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "sleep 30" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        browser.PostBack("LinkButtonStart")
        Dim pid = Regex.Match(browser.Html, "\(PID (\d+)\)").Groups(1).Value
        Assert.NotEmpty(pid)
        Dim user = RolesTests.SignInAs(Site, prepared.UserName)
        user.Open("Interface/GameHosting/UserGameServers.aspx")
        Assert.Matches("<span id=""[^""]*LabelPid[^>]*>" & pid & "</span>", user.Html)
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        browser.PostBack("LinkButtonStop")
    End Sub
End Class
