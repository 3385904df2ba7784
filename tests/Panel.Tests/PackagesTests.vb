''' <summary>J07: reseller packages, user packages and the user package home.</summary>
<Collection("Site")>
Public Class PackagesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Creates a reseller package; returns its id, from its row link in the list.</summary>
    Private Shared Function CreatePackage(browser As Browser, name As String, Optional enabled As Boolean = True) As String
        browser.Open("Interface/Base/CreateResellerPackage.aspx")
        browser.Post("save", "TextBoxName", name, "CheckBoxEnabled", If(enabled, "on", Nothing))
        Assert.EndsWith("/Interface/Base/ResellerPackages.aspx", browser.Url.AbsolutePath)
        Dim found = Regex.Match(browser.Html, "packageid=(\d+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the packages list")
        Return found.Groups(1).Value
    End Function

    <Fact>
    Public Sub PackagesAreCreatedListedEditedAndOpened()
        Dim browser = Site.SignIn()
        Dim name = "Gold " & Guid.NewGuid().ToString("N")
        Dim packageId = CreatePackage(browser, name)
        browser.Open("Interface/Base/EditResellerPackage.aspx?packageid=" & packageId)
        browser.Post("save", "TextBoxName", name & " Plus")
        Assert.Contains("The package has been saved.", browser.Html)
        browser.Open("Interface/Base/ResellerPackages.aspx")
        Assert.Contains(">" & name & " Plus<", browser.Html)

        ' The signed-in user's packages; New gives the user one.
        browser.Open("Interface/Base/UserPackages.aspx")
        browser.Open(Regex.Match(browser.Html, "href=""/(Interface/Base/CreateUserPackage\.aspx\?userid=\d+)""").Groups(1).Value)
        Dim billingId = "B-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Post("save", "DropDownListPackage", packageId, "TextBoxBillingId", billingId)
        Assert.EndsWith("/Interface/Base/UserPackages.aspx", browser.Url.AbsolutePath)
        Dim row = Regex.Match(browser.Html, "userpackageid=(\d+)""[^>]*>" & billingId & "<")
        Assert.True(row.Success, billingId & " is not in the user packages list")

        browser.Open("Interface/Base/EditUserPackage.aspx?userpackageid=" & row.Groups(1).Value)
        browser.Post("save", "DropDownListStatus", "1")
        Assert.Contains("The package has been saved.", browser.Html)
        browser.Open("Interface/Base/UserPackageHome.aspx?userpackageid=" & row.Groups(1).Value)
        Assert.Contains(">" & name & " Plus<", browser.Html)
        Assert.Contains(">Suspended<", browser.Html)
    End Sub

    <Fact>
    Public Sub APackageKeepsItsMailTemplateAndGameHostingTabsAndItsHomeSendsTheMail()
        Dim browser = Site.SignIn()
        Dim name = "p" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", "Role of " & name)
        browser.Open("Interface/Base/CreateUser.aspx")
        browser.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "TextBoxPrimaryEmail", name & "@example.com")
        Dim userId = ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.User", "UserName", name)
        Dim templateId = MailTemplatesTests.CreateTemplate(browser, "Package " & name, "Package for $[User.UserName]", "Ready.")

        ' The reseller package keeps its template and its game hosting tab's slots.
        Dim packageId = CreatePackage(browser, "Silver " & name)
        browser.Open("Interface/Base/EditResellerPackage.aspx?packageid=" & packageId)
        browser.Post("save", "DropDownListMailTemplate", templateId, "NumericTextBoxSharedSlots", "24")
        browser.Open("Interface/Base/EditResellerPackage.aspx?packageid=" & packageId)
        Assert.Contains("<option selected=""selected"" value=""" & templateId & """>Package " & name & "<", browser.Html)
        Assert.Matches("<input[^>]*value=""24""[^>]*NumericTextBoxSharedSlots""", browser.Html)

        ' The user package keeps its game hosting tab's field; its home sums up the slots and sends the template.
        browser.Open("Interface/Base/CreateUserPackage.aspx?userid=" & userId)
        browser.Post("save", "DropDownListPackage", packageId, "CheckBoxUseIpsForGameServers", "on")
        Dim userPackageId = Regex.Match(browser.Html, "userpackageid=(\d+)""").Groups(1).Value
        browser.Open("Interface/Base/EditUserPackage.aspx?userpackageid=" & userPackageId)
        Assert.Matches("<input[^>]*CheckBoxUseIpsForGameServers""[^>]*checked=""checked""", browser.Html)
        browser.Open("Interface/Base/UserPackageHome.aspx?userpackageid=" & userPackageId)
        Assert.Contains("24 left", browser.Html)
        browser.PostBack("LinkButtonSendEmail")
        Assert.Contains("The e-mail has been sent.", browser.Html)
        Dim mail = IO.Directory.GetFiles(Site.MailPickup).Select(Function(f) IO.File.ReadAllText(f)).FirstOrDefault(Function(m) m.Contains("To: " & name & "@example.com"))
        Assert.NotNull(mail)
        Assert.Contains("Subject: Package for " & name, mail)
    End Sub

    <Fact>
    Public Sub OnlyAnEnabledPackageIsGivenToAUser()
        Dim browser = Site.SignIn()
        Dim off = "Off " & Guid.NewGuid().ToString("N"), enabled = "On " & Guid.NewGuid().ToString("N")
        CreatePackage(browser, off, enabled:=False)
        Dim enabledId = CreatePackage(browser, enabled)
        browser.Open("Interface/Base/CreateUserPackage.aspx")
        Assert.DoesNotContain(">" & off & "<", browser.Html)
        Assert.Contains(">" & enabled & "<", browser.Html)

        ' Disabled while the form is open: the save is refused.
        Dim other = Site.SignIn()
        other.Open("Interface/Base/EditResellerPackage.aspx?packageid=" & enabledId)
        other.Post("save", "CheckBoxEnabled", Nothing)
        browser.Post("save", "DropDownListPackage", enabledId)
        Assert.EndsWith("/Interface/Base/CreateUserPackage.aspx", browser.Url.AbsolutePath)
        Assert.Contains("The package " & enabled & " is disabled.", browser.Html)
    End Sub

    <Fact>
    Public Sub AUserSeesItsPackageWithoutTheAdministratorsActions()
        Dim admin = Site.SignIn()
        Dim role = "Package owners " & Guid.NewGuid().ToString("N")
        admin.Open("Interface/Base/CreateRole.aspx")
        admin.Post("save", "TextBoxRoleName", role, "07405876-e8c2-4b24-a774-4ef57f596384:51", "on")
        Dim roleId = ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.Role", "Name", role)
        Dim name = "owner" & Guid.NewGuid().ToString("N").Substring(0, 8)
        admin.Open("Interface/Base/CreateUser.aspx")
        admin.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "DropDownListRole", roleId)
        Dim userId = ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.User", "UserName", name)

        Dim package = "Bronze " & Guid.NewGuid().ToString("N")
        Dim packageId = CreatePackage(admin, package)
        admin.Open("Interface/Base/CreateUserPackage.aspx?userid=" & userId)
        admin.Post("save", "DropDownListPackage", packageId)
        Dim home = "Interface/Base/UserPackageHome.aspx?userpackageid=" & Regex.Match(admin.Html, "userpackageid=(\d+)""").Groups(1).Value
        admin.Open(home)
        Assert.Contains("LinkButtonSuspendUserPackage", admin.Html)
        Assert.Contains("ButtonSavePackage", admin.Html)

        Dim user As New Browser(Site.Address)
        user.Open("Interface/Base/Login.aspx")
        user.Post("ButtonLogin", "TextBoxUserId", name, "TextBoxPassword", "Secret-" & name)
        user.Open(home)
        Assert.Contains(">" & package & "<", user.Html)
        Assert.DoesNotContain("LinkButtonSuspendUserPackage", user.Html)
        Assert.DoesNotContain("ButtonSavePackage", user.Html)
    End Sub

    <Fact>
    Public Sub AnEmptyPackageNameIsRefused()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateResellerPackage.aspx")
        browser.Post("save", "TextBoxName", "")
        Assert.EndsWith("/Interface/Base/CreateResellerPackage.aspx", browser.Url.AbsolutePath)
        Assert.Contains("name is required.", browser.Html)
    End Sub
End Class
