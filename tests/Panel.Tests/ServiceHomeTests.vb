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

        browser.PostBack("LinkButtonDeleteService")
        browser.Post("ButtonDeleteService")
        Assert.EndsWith("/Interface/GameHosting/GameServers.aspx", browser.Url.AbsolutePath)
        Assert.False(Directory.Exists(folder))
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & id)
        Assert.DoesNotContain("LinkButtonStart", browser.Html)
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
