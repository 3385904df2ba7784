''' <summary>J26: the application's start and events, and the master pages.</summary>
<Collection("Site")>
Public Class ApplicationTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub SignedInPagesUseTheMainMaster()
        Dim browser = Site.SignIn()
        Assert.Contains("<body class=""MainBody"">", browser.Html)
        Assert.Contains(">" & Site.User & "<", browser.Html)
    End Sub
End Class
