''' <summary>J25: the request statistics that the application class counts.</summary>
<Collection("Site")>
Public Class StatsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub StatsCountsTheRequests()
        Dim browser As New Browser(Site.Address)
        Dim first = Count(browser.Open("Stats.aspx"), "TotalRequests")
        browser.Open("Interface/Base/Login.aspx")
        Dim page = browser.Open("Stats.aspx")
        Assert.True(Count(page, "TotalRequests") >= first + 2)
        ' The request that asks is under way.
        Assert.True(Count(page, "CurrentRequests") >= 1)
    End Sub

    Private Shared Function Count(page As String, name As String) As Integer
        Return Integer.Parse(Regex.Match(page, name & "=(\d+)").Groups(1).Value)
    End Function
End Class
