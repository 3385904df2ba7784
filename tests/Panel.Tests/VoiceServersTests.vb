Imports System.IO
Imports System.Net
Imports System.Net.Http

''' <summary>J16: voice server records, a user's voice services, their start and stop, and the server browser.</summary>
<Collection("Site")>
Public Class VoiceServersTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    Private Shared Function NewName(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Creates a voice server record through its create page; returns its id, read off the records list.</summary>
    Private Shared Function CreateRecord(browser As Browser, name As String) As String
        browser.Open("Interface/GameHosting/CreateTeamSpeakServer.aspx")
        browser.Post("save", "TextBoxName", name, "TextBoxHostname", "127.0.0.1", "TextBoxSuperAdmin", "serveradmin", "TextBoxSuperAdminPassword", "secret")
        Assert.EndsWith("/Interface/GameHosting/TeamSpeakServers.aspx", browser.Url.AbsolutePath)
        Return Regex.Match(browser.Html, "tsid=(\d+)"">" & name & "<").Groups(1).Value
    End Function

    ''' <summary>Creates a user and a voice service for it on the record (with the create form's fields given); returns the address of the service's home.</summary>
    Private Shared Function CreateService(browser As Browser, recordId As String, ParamArray more As String()) As String
        Dim user = NewName("voice")
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", user)
        browser.Open("Interface/Base/CreateUser.aspx")
        Dim roleId = Regex.Match(browser.Html, "<option[^>]*value=""(\d+)"">" & user & "<").Groups(1).Value
        browser.Post("save", "TextBoxLabelUserName", user, "TextBoxPassword", "Secret-" & user, "DropDownListRole", roleId)
        browser.Open("Interface/GameHosting/CreateGameVoiceServer.aspx")
        Dim userId = Regex.Match(browser.Html, "<option[^>]*value=""(\d+)"">" & user & "<").Groups(1).Value
        Assert.NotEmpty(userId)
        browser.Change("VoiceServerType", "RadioButtonCreateTeamSpeakServer")
        browser.Change("TeamSpeakServerDedicatedServer$AdvancedDropDownList1$AdvancedDropDownList1", recordId)
        browser.Post("save", {"UsersOwner$AdvancedDropDownList1$AdvancedDropDownList1", userId, "NumericTextBoxVoiceServerSlots", "8", "CheckBoxStartVoiceServerAfterCreation", Nothing}.Concat(more).ToArray())
        Assert.EndsWith("/Interface/GameHosting/TeamSpeakServiceHome.aspx", browser.Url.AbsolutePath)
        Return browser.Url.PathAndQuery
    End Function

    <Fact>
    Public Sub AVoiceServiceIsCreatedStartedAndStopped()
        Dim browser = Site.SignIn()
        Dim name = NewName("Voice")
        Dim recordId = CreateRecord(browser, name)
        Assert.NotEmpty(recordId)
        Dim home = CreateService(browser, recordId)
        Assert.Contains("Stopped", browser.Html)
        browser.PostBack("LinkButtonStart")
        Assert.Contains("Running", browser.Html)

        Site.Restart()
        browser = Site.SignIn()
        browser.Open(home)
        Assert.Contains("Running", browser.Html)
        browser.PostBack("LinkButtonStop")
        Assert.Contains("Stopped", browser.Html)
        Assert.Contains(name, browser.Open("Interface/GameHosting/VoiceServers.aspx"))
        Dim callback = home.Replace("TeamSpeakServiceHome.aspx", "CallBacks/TeamSpeakServiceManager.aspx") & "&command="
        Assert.Equal("Running", browser.Open(callback & "Start"))
        Assert.StartsWith("400 ", Assert.Throws(Of HttpRequestException)(Function() browser.Open(callback & "Launch")).Message)
        ' Another user's voice service is refused.
        Dim other = RolesTests.SignInAs(Site, RolesTests.CreateRoleAndUser(browser).UserName)
        Assert.StartsWith("403 ", Assert.Throws(Of HttpRequestException)(Function() other.Open(callback & "Stop")).Message)

        Dim view = home.Replace("TeamSpeakServiceHome.aspx", "TeamSpeakServerBrowser.aspx") & "&view="
        ' The voice server's view counts its running virtual servers (not a stopped one) and their channels.
        CreateService(browser, recordId)
        browser.Open(view & "global")
        Assert.Contains("LabelGlobalTotalServicesDisplay"">1<", browser.Html)
        Assert.Contains("LabelGlobalTotalChannelsDisplay"">1<", browser.Html)
        Assert.Contains("<td>Default Channel</td>", browser.Open(view & "channels"))
        browser.Open(view & "tokens")
        browser.Post("ButtonSave", "TextBoxDescription", "for the guests")
        Assert.Contains(">for the guests<", browser.Html)
        browser.Open(view & "bans")
        browser.Post("ButtonSave", "TextBoxIpAddress", "10.0.0.5", "NumericTextBoxIpBanTime", "30")
        Assert.Contains(">10.0.0.5<", browser.Html)
    End Sub

    ''' <summary>Opens the browser's row of the given text in its editor.</summary>
    Private Shared Sub OpenRow(browser As Browser, text As String)
        browser.Open(WebUtility.HtmlDecode(Regex.Match(browser.Html, "href=""([^""]*itemid=\d+)"">" & text & "<").Groups(1).Value))
    End Sub

    <Fact>
    Public Sub SettingsUsersAndBansEditedInTheBrowserAreKept()
        Dim browser = Site.SignIn()
        Dim home = CreateService(browser, CreateRecord(browser, NewName("Voice")), "TextBoxVoiceServerUploadQuota", "500", "DropDownListVoiceServerStartup", "1")
        Dim view = home.Replace("TeamSpeakServiceHome.aspx", "TeamSpeakServerBrowser.aspx") & "&view="
        browser.Open(view & "settings")
        browser.Post("save", "TextBoxServiceWelcome", "Welcome aboard", "TextBoxDownloadQuota", "300")
        browser.Open(view & "users")
        browser.Post("ButtonSave", "TextBoxUserName", "alice", "TextBoxPassword", "first")
        OpenRow(browser, "alice")
        browser.Post("ButtonSave", "TextBoxUserName", "alice2", "CheckBoxAdmin", "on")
        browser.Open(view & "bans")
        browser.Post("ButtonSave", "TextBoxIpAddress", "10.0.0.6", "NumericTextBoxIpBanTime", "0")
        browser.Post("ButtonSave", "TextBoxIpAddress", "10.0.0.7", "NumericTextBoxIpBanTime", "5")
        OpenRow(browser, "10.0.0.6")
        browser.Post("ButtonDelete")

        Site.Restart()
        browser = Site.SignIn()
        browser.Open(view & "users")
        Assert.Contains(">alice2<", browser.Html)
        Assert.DoesNotContain(">alice<", browser.Html)
        Assert.Contains(">True<", browser.Html)
        browser.Open(view & "bans")
        Assert.Contains(">10.0.0.7<", browser.Html)
        Assert.DoesNotContain(">10.0.0.6<", browser.Html)
        ' The create form's quota and startup, and the settings saved in the browser.
        browser.Open(view & "settings")
        Assert.Contains("value=""Welcome aboard""", browser.Html)
        Assert.Contains("value=""500""", browser.Html)
        Assert.Contains("value=""300""", browser.Html)
        Dim stored = XDocument.Load(Path.Combine(Site.Data, "TCAdmin.GameHosting.SDK.Objects.TeamSpeakService.xml")).Root.Elements("Object").Select(Function(o) o.Elements("Value").ToDictionary(Function(v) CStr(v.Attribute("Name")), Function(v) v.Value))
        Assert.Equal("Manual", stored.Single(Function(o) home.EndsWith($"tsid={o("TeamSpeakId")}&port={o("Port")}"))("Startup"))
    End Sub

    <Fact>
    Public Sub ARecordWithoutItsNameIsRefused()
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/CreateTeamSpeakServer.aspx")
        browser.Post("save", "TextBoxHostname", "127.0.0.1", "TextBoxSuperAdmin", "serveradmin", "TextBoxSuperAdminPassword", "secret")
        Assert.EndsWith("/Interface/GameHosting/CreateTeamSpeakServer.aspx", browser.Url.AbsolutePath)
        Assert.Contains("The Teamspeak server's name is required.", WebUtility.HtmlDecode(browser.Html))
    End Sub
    <Fact>
    Public Sub ASuspendedServiceDoesNotStartAndADeletedOneIsGone()
        Dim browser = Site.SignIn()
        Dim name = NewName("Voice")
        Dim home = CreateService(browser, CreateRecord(browser, name))
        browser.PostBack("LinkButtonSuspendService")
        browser.PostBack("LinkButtonStart")
        Assert.Contains("Stopped", browser.Html)
        browser.PostBack("LinkButtonEnableService")
        browser.PostBack("LinkButtonStart")
        Assert.Contains("Running", browser.Html)

        browser.PostBack("LinkButtonDeleteService")
        browser.Post("ButtonDeleteService")
        Assert.EndsWith("/Interface/GameHosting/VoiceServers.aspx", browser.Url.AbsolutePath)
        Assert.DoesNotContain(name, browser.Html)
        browser.Open(home)
        Assert.DoesNotContain("LinkButtonStart", browser.Html)
    End Sub
End Class
