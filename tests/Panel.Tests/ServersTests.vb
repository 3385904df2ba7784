Imports System.IO

''' <summary>J05: servers, their IPs and components, the folder picker and the update of remote servers, through the monitor stand-in.</summary>
<Collection("Site")>
Public Class ServersTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Creates a server (Linux) with the primary IP given, and other fields given; returns its id from the servers list.</summary>
    Private Shared Function CreateServer(browser As Browser, name As String, ip As String, ParamArray fields As String()) As String
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", {"TextBoxServerName", name, "TextBoxPrimaryIp", ip, "DropDownListOperatingSystem", "2"}.Concat(fields).ToArray())
        Assert.EndsWith("/Interface/Base/Servers.aspx", browser.Url.AbsolutePath)
        Dim found = Regex.Match(GridTests.LastPage(browser), "serverid=(\d+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the list")
        Return found.Groups(1).Value
    End Function

    Private Shared Sub AddIp(browser As Browser, serverId As String, ip As String)
        browser.Open("Interface/Base/CreateServerIp.aspx?serverid=" & serverId)
        browser.Post("save", "TextBoxIpAddress", ip)
        Assert.EndsWith("/Interface/Base/ServerIps.aspx", browser.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub AServerWithTwoIpsIsListedAfterARestart()
        Dim browser = Site.SignIn()
        Dim name = "Server " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = CreateServer(browser, name, "127.0.0.1")
        AddIp(browser, id, "127.0.0.2")
        Site.Restart()
        browser = Site.SignIn()
        browser.Open("Interface/Base/Servers.aspx")
        Assert.Contains(">" & name & "<", GridTests.LastPage(browser))
        browser.Open("Interface/Base/ServerIps.aspx?serverid=" & id)
        Assert.Contains("ipaddress=127.0.0.1""", browser.Html)
        Assert.Contains("ipaddress=127.0.0.2""", browser.Html)
    End Sub

    <Fact>
    Public Sub AServerSavedWithoutOwnerHasNoneAndADeletedServersIdIsNotGivenAgain()
        Dim browser = Site.SignIn()
        Dim user = "owner" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", "Role of " & user)
        browser.Open("Interface/Base/CreateUser.aspx")
        browser.Post("save", "TextBoxLabelUserName", user, "TextBoxPassword", "Secret-" & user)
        ' The FTP tab's welcome message is kept with the server, whose own Enabled stays as set; its passive ports are compared as numbers.
        Dim id = CreateServer(browser, "Unowned " & user, "127.0.0.1", "CheckBoxEnabled", Nothing, "TextBoxWelcomeMessage", "Hi " & user,
                              "NumericTextBoxPassivePortStart", "9000", "NumericTextBoxPassivePortEnd", "10000")
        browser.Open("Interface/Base/EditServer.aspx?serverid=" & id)
        Assert.Contains("<option selected=""selected"" value=""0""></option>", browser.Html)
        Assert.Matches("<option value=""\d+"">" & user & "<", browser.Html)
        Assert.Matches("(?s)ServerDetails1\$CheckBoxEnabled"" />.*value=""Hi " & user & """", browser.Html)

        browser.Post("delete")
        Site.Restart()
        browser = Site.SignIn()
        Dim newId = CreateServer(browser, "Next " & user, "127.0.0.1")
        Assert.True(CInt(newId) > CInt(id), $"server {newId} was given the id of the deleted server {id}")
    End Sub

    <Fact>
    Public Sub AServerIpBelongsToItsServer()
        Dim browser = Site.SignIn()
        Dim first = CreateServer(browser, "First " & Guid.NewGuid().ToString("N").Substring(0, 8), "127.0.0.1")
        Dim second = CreateServer(browser, "Second " & Guid.NewGuid().ToString("N").Substring(0, 8), "127.0.0.1")
        AddIp(browser, first, "127.0.0.3")
        ' The same address on another server is another IP; on the same server it is refused.
        AddIp(browser, second, "127.0.0.3")
        browser.Open("Interface/Base/CreateServerIp.aspx?serverid=" & first)
        browser.Post("save", "TextBoxIpAddress", "127.0.0.3")
        Assert.Contains("The server already has this IP address.", browser.Html)
        ' Deleting the second server's IP leaves the first one's.
        browser.Open("Interface/Base/EditServerIp.aspx?serverid=" & second & "&ipaddress=127.0.0.3")
        browser.Post("delete")
        Assert.DoesNotContain("ipaddress=127.0.0.3""", browser.Html)
        browser.Open("Interface/Base/ServerIps.aspx?serverid=" & first)
        Assert.Contains("ipaddress=127.0.0.3""", browser.Html)
        browser.Open("Interface/Base/EditServerIp.aspx?serverid=" & second & "&ipaddress=127.0.0.3")
        Assert.DoesNotContain("TextBoxIpAddress", browser.Html)
    End Sub

    <Fact>
    Public Sub TheComponentsPageAndTheFolderPickerAnswerFromTheMonitorsFolder()
        Dim browser = Site.SignIn()
        Dim id = CreateServer(browser, "Disk " & Guid.NewGuid().ToString("N").Substring(0, 8), "127.0.0.1")
        Dim disk = Path.Combine(Site.Servers, id)
        Directory.CreateDirectory(Path.Combine(disk, "Monitor", "Components", "Base"))
        browser.Open("Interface/Base/ServerComponents.aspx?serverid=" & id)
        Assert.Matches(">Base<.*?>True<", browser.Html)
        browser.Post("uninstall", "r0$SelectCheckBox", "on")
        Assert.Matches(">Base<.*?>False<", browser.Html)
        Assert.False(Directory.Exists(Path.Combine(disk, "Monitor", "Components", "Base")))

        Directory.CreateDirectory(Path.Combine(disk, "games", "cs"))
        File.WriteAllText(Path.Combine(disk, "games", "server.cfg"), "")
        browser.Open("Interface/Base/FolderBrowseDialog.aspx?serverid=" & id)
        Assert.Contains("&#39;/games&#39;)", browser.Html)
        Assert.DoesNotContain("&#39;/games/cs&#39;)", browser.Html)
        browser.PostBack("t", "__EVENTARGUMENT", "/games")
        Assert.Contains("&#39;/games/cs&#39;)", browser.Html)
        Assert.DoesNotContain("server.cfg", browser.Html)
        browser.Post("save")
        Assert.Contains("GetRadWindow().close(""/games"")", browser.Html)
        browser.Open("Interface/Base/FileBrowseDialog.aspx?serverid=" & id)
        browser.PostBack("t", "__EVENTARGUMENT", "/games")
        Assert.Contains("&#39;/games/server.cfg&#39;)", browser.Html)
    End Sub

    <Fact>
    Public Sub UpdatingRemoteServersUpdatesAllButTheMaster()
        ' The first server of the store (id 1) is the master; the second one is not.
        Dim browser = Site.SignIn()
        CreateServer(browser, "Remote " & Guid.NewGuid().ToString("N").Substring(0, 8), "127.0.0.1")
        Dim name = "Remote " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id = CreateServer(browser, name, "127.0.0.1")
        Dim answer = New Browser(Site.Address).Open("Public/UpdateRemoteServers.aspx")
        Assert.Contains("Updated " & name & " to ", answer)
        Assert.True(File.Exists(Path.Combine(Site.Servers, id, "Monitor", "Version")))
        Assert.False(File.Exists(Path.Combine(Site.Servers, "1", "Monitor", "Version")))
    End Sub

    <Fact>
    Public Sub AMissingRequiredFieldIsRefusedWithThePagesMessage()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", "TextBoxServerName", "No address", "TextBoxPrimaryIp", " ")
        Assert.Contains("The server's primary IP is required.", browser.Html)
        Assert.EndsWith("/Interface/Base/CreateServer.aspx", browser.Url.AbsolutePath)
        Dim id = CreateServer(browser, "Named " & Guid.NewGuid().ToString("N").Substring(0, 8), "127.0.0.1")
        browser.Open("Interface/Base/CreateServerIp.aspx?serverid=" & id)
        browser.Post("save", "TextBoxIpAddress", "")
        Assert.Contains("The IP address is required.", browser.Html)
        browser.Post("save", "TextBoxIpAddress", "300.1.1.1")
        Assert.Contains("The IP address is not valid.", browser.Html)
    End Sub
End Class
