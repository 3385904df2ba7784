''' <summary>J26: the application's start and events, and the master pages.</summary>
<Collection("Site")>
Public Class ApplicationTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub RequestsAreCountedAndSignedInPagesUseTheMainMaster()
        Dim browser As New Browser(Site.Address)
        Dim first = TotalRequests(browser.Open("Stats.aspx"))
        Assert.True(TotalRequests(browser.Open("Stats.aspx")) > first)

        browser = Site.SignIn()
        Assert.Contains("<body class=""MainBody"">", browser.Html)
        Assert.Contains(">" & Site.User & "<", browser.Html)
    End Sub

    Private Shared Function TotalRequests(page As String) As Integer
        Return Integer.Parse(Regex.Match(page, "TotalRequests=(\d+)").Groups(1).Value)
    End Function
End Class
