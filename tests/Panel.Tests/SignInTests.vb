''' <summary>J01: signing in and out.</summary>
<Collection("Site")>
Public Class SignInTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheAdministratorSignsInAndOut()
        Dim browser = Site.SignIn("not" & Site.Password)
        Assert.EndsWith("/Interface/Base/Login.aspx", browser.Url.AbsolutePath)
        Assert.Matches("class=""Message ErrorMessage""[^>]*>\s*[^<\s]", browser.Html)

        browser = Site.SignIn()
        Assert.EndsWith("/Interface/Base/Home.aspx", browser.Url.AbsolutePath)

        browser.Open("Interface/Base/Logout.aspx")
        browser.Open("Interface/Base/Home.aspx")
        Assert.EndsWith("/Interface/Base/Login.aspx", browser.Url.AbsolutePath)
    End Sub
End Class
