Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text

''' <summary>J12: the error pages, the grid settings dialog and the upload limit.</summary>
<Collection("Site")>
Public Class ErrorsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub GridSettingsDialogChoosesTheColumnsOfTheList()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/MailTemplates.aspx")
        Assert.Contains(">Subject<", browser.Html)
        Dim dialog = WebUtility.HtmlDecode(Regex.Match(browser.Html, "href=""([^""]*GridSettingsDialog\.aspx[^""]*)""").Groups(1).Value)
        browser.Open(New Uri(browser.Url, dialog).PathAndQuery.TrimStart("/"c))
        browser.Post("save", "RadTreeViewDatasourceColumns$Subject", Nothing, "RadTreeViewDatasourceColumns$Enabled", Nothing, "RadTreeViewDatasourceColumns$FromEmail", "on")
        Assert.EndsWith("/Interface/Base/MailTemplates.aspx", browser.Url.AbsolutePath)
        Assert.Contains(">From Email<", browser.Html)
        Assert.DoesNotContain(">Subject<", browser.Html)

        ' The page for when the store can't be read draws without it.
        browser.Open("Interface/Base/ErrorHandlerNoDatabase.aspx")
        Assert.Contains("No error has occurred.", browser.Html)
    End Sub

    <Fact>
    Public Sub AnErrorLandsOnTheErrorPageWithItsDetails()
        Using client As New HttpClient() With {.BaseAddress = Site.Address}
            ' View state that is not view state: the page can't load it.
            Dim response = client.PostAsync("Interface/Base/Login.aspx", New StringContent("__VIEWSTATE=broken", Encoding.ASCII, "application/x-www-form-urlencoded")).Result
            Dim html = response.Content.ReadAsStringAsync().Result
            Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
            Assert.Contains("An error occurred while processing your request.", html)
            Assert.Matches("(?s)Exception:</span></div>\s*<pre id=""[^""]*ExceptionDetails"">System.FormatException: .*ObjectStateFormatter", html)
            Assert.Matches("(?s)Environment Information:.*URL: /Interface/Base/Login.aspx", html)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnreadableStoreShowsTheNoDatabasePage()
        ' The system settings too, which the application reads as it starts.
        Dim store = Path.Combine(Site.Data, "TCAdmin.SDK.Objects.SystemSettings.xml")
        Dim kept As String = Nothing
        Site.Restart(Sub(data)
                         If File.Exists(store) Then kept = File.ReadAllText(store)
                         File.WriteAllText(store, "not XML")
                     End Sub)
        Try
            Using client As New HttpClient() With {.BaseAddress = Site.Address}
                Dim response = client.GetAsync("Interface/Base/Login.aspx").Result
                Dim html = response.Content.ReadAsStringAsync().Result
                Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
                Assert.Contains("action=""/Interface/Base/ErrorHandlerNoDatabase.aspx""", html)
                Assert.Contains("An error occurred while processing your request. Data at the root level is invalid.", html)
                Assert.Equal(HttpStatusCode.OK, client.GetAsync("Interface/Base/ErrorHandlerNoDatabase.aspx").Result.StatusCode)
            End Using
        Finally
            Site.Restart(Sub(data)
                             If kept Is Nothing Then File.Delete(store) Else File.WriteAllText(store, kept)
                         End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub APublicPageWithoutItsJobAnswers404()
        Using client As New HttpClient() With {.BaseAddress = Site.Address}
            For Each page In {"Public/ImportV1Users.aspx", "Public/MassEmail.aspx?job=none", "Public/GameHosting/ImportV1Services.aspx", "Public/GameHosting/ImportV1TeamSpeakServices.aspx?job=none"}
                Dim response = client.GetAsync(page).Result
                Assert.Equal(HttpStatusCode.NotFound, response.StatusCode)
                Assert.Equal("No such job.", response.Content.ReadAsStringAsync().Result)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnUploadOverTheLimitGetsTheUploadTooLargePage()
        Using client As New HttpClient() With {.BaseAddress = Site.Address}
            ' The limit is read from the request's length, before any of its body.
            Dim content As New ByteArrayContent(New Byte(1023) {})
            content.Headers.ContentLength = 200L * 1024 * 1024
            Dim response = client.PostAsync("Interface/Base/Login.aspx", content).Result
            Assert.Equal(CType(413, HttpStatusCode), response.StatusCode)
            Assert.Contains("<h1>Upload Too Large</h1>", response.Content.ReadAsStringAsync().Result)
        End Using
    End Sub
End Class
