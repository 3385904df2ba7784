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

    <Fact>
    Public Sub SecuritySettingsRefuseSignInsFromAnAddressNotAllowedAndInMaintenance()
        Dim admin = Site.SignIn()
        Dim name = "sub" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' A sub user of the administrator (user 1), with a role of the administrator's.
        admin.Open("Interface/Base/CreateUserRole.aspx?userid=1")
        admin.Post("save", "TextBoxRoleName", "Helpers " & name)
        admin.Open("Interface/Base/CreateSubUser.aspx?userid=1")
        admin.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name)
        Dim signedIn = RolesTests.SignInAs(Site, name)
        admin.Open("Interface/Base/SecuritySettings.aspx")
        Try
            ' Maintenance mode signs users out and keeps them out, with its message; administrators still sign in.
            admin.Post("save", "CheckBoxMaintenanceModeWeb", "on", "TextBoxMaintenanceMessage", "Back at six.")
            signedIn.Open("Interface/Base/Home.aspx")
            Assert.EndsWith("/Interface/Base/Login.aspx", signedIn.Url.AbsolutePath)
            Assert.Contains("Back at six.", signedIn.Html)
            Dim refused = RolesTests.SignInAs(Site, name)
            Assert.EndsWith("/Interface/Base/Login.aspx", refused.Url.AbsolutePath)
            Assert.Matches("class=""Message ErrorMessage""[^>]*>\s*Back at six\.", refused.Html)
            Assert.EndsWith("/Interface/Base/Home.aspx", Site.SignIn().Url.AbsolutePath)

            admin.Post("save", "TextBoxAllowedIps", "10.1.2.*", "CheckBoxEnforceAllowedIpsAdmins", "on")
            refused = Site.SignIn()
            Assert.EndsWith("/Interface/Base/Login.aspx", refused.Url.AbsolutePath)
            Assert.Contains("You are not allowed to log in from 127.0.0.1.", refused.Html)
        Finally
            admin.Open("Interface/Base/SecuritySettings.aspx")
            admin.Post("save", "TextBoxAllowedIps", "", "CheckBoxEnforceAllowedIpsAdmins", Nothing, "CheckBoxMaintenanceModeWeb", Nothing)
        End Try
        Assert.EndsWith("/Interface/Base/Home.aspx", Site.SignIn().Url.AbsolutePath)
        Assert.EndsWith("/Interface/Base/Home.aspx", RolesTests.SignInAs(Site, name).Url.AbsolutePath)
    End Sub
End Class
