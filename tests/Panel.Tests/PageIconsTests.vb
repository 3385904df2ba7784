Imports System.Net

''' <summary>The page icons under each page: the pages of the site map that it leads to and that the user's role opens.</summary>
<Collection("Site")>
Public Class PageIconsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>The addresses of the page icons on the page shown.</summary>
    Private Shared Function Icons(browser As Browser) As List(Of String)
        Dim div = Regex.Match(browser.Html, "<div id=""\w*_PageIcons"".*?</ul>", RegexOptions.Singleline).Value
        Return Regex.Matches(div, "<a href=""([^""]*)""").Cast(Of Match)().Select(Function(m) New Uri(browser.Url, WebUtility.HtmlDecode(m.Groups(1).Value)).AbsolutePath).ToList()
    End Function

    <Fact>
    Public Sub HomeIconsLeadToTheJobsPages()
        Dim admin = Site.SignIn()
        Dim shown = Icons(admin)
        Assert.Contains("/Interface/Base/Users.aspx", shown)
        Assert.Contains("/Interface/Base/Roles.aspx", shown)
        For Each icon In shown
            admin.Open(icon)
            Assert.Equal(icon, admin.Url.AbsolutePath)
        Next
    End Sub

    <Fact>
    Public Sub ARoleSeesOnlyTheIconsOfThePagesItOpens()
        Dim created = RolesTests.CreateRoleAndUser(Site.SignIn())
        Dim user = RolesTests.SignInAs(Site, created.UserName)
        Assert.EndsWith("/Interface/Base/Home.aspx", user.Url.AbsolutePath)
        Assert.Equal({"/Interface/Base/Users.aspx"}, Icons(user))
    End Sub
End Class
