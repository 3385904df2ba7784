Imports System.Net.Http

''' <summary>J25: the billing API (~/billingapi.aspx) as a billing system calls it.</summary>
<Collection("Site")>
Public Class BillingApiTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Posts the fields to the billing API; returns the status code and the answer.</summary>
    Private Function CallApi(ParamArray namesAndValues As String()) As (Status As Integer, Text As String)
        Using client As New HttpClient()
            Dim fields = Enumerable.Range(0, namesAndValues.Length \ 2).Select(Function(i) New KeyValuePair(Of String, String)(namesAndValues(2 * i), namesAndValues(2 * i + 1)))
            Dim response = client.PostAsync(New Uri(Site.Address, "billingapi.aspx"), New FormUrlEncodedContent(fields)).Result
            Return (CInt(response.StatusCode), response.Content.ReadAsStringAsync().Result)
        End Using
    End Function

    <Fact>
    Public Sub ABillingCallCreatesAUserAndAServiceThePanelListsAndACallItRefusesIsRefused()
        Dim browser = Site.SignIn()
        Dim roleId = RolesTests.CreateRoleAndUser(browser).RoleId
        Dim gameId = GamesTests.CreateGame(browser, "Billed" & Guid.NewGuid().ToString("N").Substring(0, 8), "NumericTextBoxGamePort", "27300")
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", "TextBoxServerName", "Billing " & Guid.NewGuid().ToString("N").Substring(0, 8), "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
        Dim client = "client" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim created = CallApi("api_user", Site.User, "api_password", Site.Password, "command", "CreateService", "client_id", client,
            "user_name", client, "user_password", "Secret-" & client, "role_id", roleId, "game_id", gameId, "billing_id", "order-" & client)
        Assert.Equal(200, created.Status)
        Assert.StartsWith("Result=OK", created.Text)
        Dim serviceId = Regex.Match(created.Text, "ServiceId=(\d+)").Groups(1).Value
        Dim services = "Interface/GameHosting/UserGameServers.aspx?userid=" & Regex.Match(created.Text, "UserId=(\d+)").Groups(1).Value
        browser.Open("Interface/Base/EditUser.aspx?userid=" & Regex.Match(created.Text, "UserId=(\d+)").Groups(1).Value)
        Assert.Contains("value=""" & client & """", browser.Html)
        browser.Open(services)
        Assert.Contains("serviceid=" & serviceId & """", browser.Html)

        ' The user's next service goes to the same user (its client id); deleting by billing id removes it.
        Dim second = CallApi("api_user", Site.User, "api_password", Site.Password, "command", "CreateService", "client_id", client, "game_id", gameId, "billing_id", "second-" & client)
        Assert.Contains("UserName=" & client, second.Text)
        Dim deleted = CallApi("api_user", Site.User, "api_password", Site.Password, "command", "DeleteService", "billing_id", "second-" & client)
        Assert.Contains("Services=1", deleted.Text)
        browser.Open(services)
        Assert.DoesNotContain("serviceid=" & Regex.Match(second.Text, "ServiceId=(\d+)").Groups(1).Value & """", browser.Html)

        Dim wrong = CallApi("api_user", Site.User, "api_password", "wrong", "command", "DeleteService", "billing_id", "order-" & client)
        Assert.Equal(403, wrong.Status)
        Assert.Contains("Message=The API user name or password is wrong.", wrong.Text)
        browser.Open("Interface/Base/ApiSettings.aspx")
        browser.Post("save", "CheckBoxEnableBillingApi", Nothing)
        Try
            Dim disabled = CallApi("api_user", Site.User, "api_password", Site.Password, "command", "DeleteService", "billing_id", "order-" & client)
            Assert.Equal(403, disabled.Status)
            Assert.Contains("Message=The API is disabled.", disabled.Text)
        Finally
            browser.Open("Interface/Base/ApiSettings.aspx")
            browser.Post("save", "CheckBoxEnableBillingApi", "on")
        End Try
        browser.Open(services)
        Assert.Contains("serviceid=" & serviceId & """", browser.Html)
    End Sub

    <Fact>
    Public Sub AServiceSuspendedByBillingIsNotStartedUntilUnsuspended()
        Dim browser = Site.SignIn()
        Dim prepared = GameServicesTests.Prepare(browser)
        Dim client = "client" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim created = CallApi("api_user", Site.User, "api_password", Site.Password, "command", "CreateService", "client_id", client,
            "user_name", client, "user_password", "Secret-" & client, "role_id", RolesTests.CreateRoleAndUser(browser).RoleId, "game_id", prepared.GameId, "billing_id", "order-" & client)
        Assert.StartsWith("Result=OK", created.Text)
        Dim home = "Interface/GameHosting/ServiceHome.aspx?serviceid=" & Regex.Match(created.Text, "ServiceId=(\d+)").Groups(1).Value
        Assert.Contains("Services=1", CallApi("api_user", Site.User, "api_password", Site.Password, "command", "SuspendService", "billing_id", "order-" & client).Text)
        browser.Open(home)
        browser.PostBack("LinkButtonStart")
        Assert.Contains(">Stopped<", browser.Html)
        Assert.Contains("The service is suspended and can't be started.", Net.WebUtility.HtmlDecode(browser.Html))
        CallApi("api_user", Site.User, "api_password", Site.Password, "command", "UnsuspendService", "billing_id", "order-" & client)
        browser.PostBack("LinkButtonStart")
        Assert.Contains(">Running<", browser.Html)
        browser.PostBack("LinkButtonStop")
    End Sub
End Class
