''' <summary>J02: the home page and the signed-in user's account.</summary>
<Collection("Site")>
Public Class AccountTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Changes the administrator's password on the change password page; True when the page says it was changed.</summary>
    Private Shared Function ChangePassword(browser As Browser, current As String, newPassword As String, verify As String) As Boolean
        browser.Open("Interface/Base/ChangePassword.aspx")
        browser.Post("save", "TextBoxCurrentPassword", current, "TextBoxNewPassword", newPassword, "TextBoxVerifyPassword", verify)
        Return browser.Html.Contains("Your password has been changed.")
    End Function

    <Fact>
    Public Sub HomeShowsTheWidgetsAndThePasswordChangeSignsInWithTheNewPassword()
        Dim browser = Site.SignIn()
        Assert.EndsWith("/Interface/Base/Home.aspx", browser.Url.AbsolutePath)
        Assert.Contains("RadDockZone5", browser.Html)
        Assert.Contains("Server Resource Monitor", browser.Html)

        Dim newPassword = "new" & Site.Password
        Assert.True(ChangePassword(browser, Site.Password, newPassword, newPassword))
        Try
            Assert.EndsWith("/Interface/Base/Login.aspx", Site.SignIn().Url.AbsolutePath)
            Assert.EndsWith("/Interface/Base/Home.aspx", Site.SignIn(newPassword).Url.AbsolutePath)
        Finally
            ChangePassword(Site.SignIn(newPassword), newPassword, Site.Password, Site.Password)
        End Try
    End Sub

    <Fact>
    Public Sub PasswordChangeNeedsTheCurrentPasswordAndTheSameNewPasswordTwice()
        Dim browser = Site.SignIn()
        Assert.False(ChangePassword(browser, "wrong" & Site.Password, "other1", "other1"))
        Assert.Contains("Your current password is not valid.", browser.Html)
        Assert.False(ChangePassword(browser, Site.Password, "other1", "other2"))
        Assert.Contains("Both passwords should be identical.", browser.Html)
        Assert.EndsWith("/Interface/Base/Home.aspx", Site.SignIn().Url.AbsolutePath)
    End Sub
End Class
