''' <summary>J03: users, a reseller's users and sub users.</summary>
<Collection("Site")>
Public Class UsersTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Signs in as the administrator and makes sure a role for users exists (the role list offers the system's roles).</summary>
    Private Function SignInWithRole() As Browser
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", "Customers " & Guid.NewGuid().ToString("N"))
        Return browser
    End Function

    ''' <summary>Posts the create user form of the page with a user name, a password and the other fields given.</summary>
    Private Shared Sub CreateUser(browser As Browser, page As String, name As String, ParamArray more As String())
        browser.Open(page)
        browser.Post("save", {"TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name}.Concat(more).ToArray())
    End Sub

    ''' <summary>The id of the user of that name, from its row link in the users list (a user just made: on its last page).</summary>
    Private Shared Function UserId(browser As Browser, name As String) As String
        browser.Open("Interface/Base/Users.aspx")
        Dim found = Regex.Match(GridTests.LastPage(browser), "userid=(\d+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the users list")
        Return found.Groups(1).Value
    End Function

    <Fact>
    Public Sub UsersAndASubUserAreCreatedListedEditedAndDeleted()
        Dim browser = SignInWithRole()
        Dim alice = "alice" & Guid.NewGuid().ToString("N").Substring(0, 8), bob = "bob" & Guid.NewGuid().ToString("N").Substring(0, 8)
        CreateUser(browser, "Interface/Base/CreateUser.aspx", alice)
        CreateUser(browser, "Interface/Base/CreateUser.aspx", bob)
        Assert.EndsWith("/Interface/Base/Users.aspx", browser.Url.AbsolutePath)
        Assert.Contains(">" & alice & "<", browser.Html)
        Assert.Contains(">" & bob & "<", browser.Html)

        Dim aliceId = UserId(browser, alice)
        browser.Open("Interface/Base/CreateUserRole.aspx?userid=" & aliceId)
        browser.Post("save", "TextBoxRoleName", "Helpers")
        CreateUser(browser, "Interface/Base/CreateSubUser.aspx?userid=" & aliceId, "carol" & aliceId)
        Assert.EndsWith("/Interface/Base/UserSubUsers.aspx", browser.Url.AbsolutePath)
        Assert.Contains(">carol" & aliceId & "<", browser.Html)
        browser.Open("Interface/Base/Users.aspx")
        Assert.DoesNotContain(">carol" & aliceId & "<", browser.Html)

        browser.Open("Interface/Base/EditUser.aspx?userid=" & aliceId)
        browser.Post("save", "TextBoxLastName", "Smith")
        Assert.Contains("The user has been saved.", browser.Html)
        browser.Open("Interface/Base/EditUser.aspx?userid=" & aliceId)
        Assert.Matches("<input[^>]*value=""Smith""[^>]*TextBoxLastName""", browser.Html)

        browser.Open("Interface/Base/DeleteUser.aspx?userid=" & UserId(browser, bob))
        browser.Post("delete")
        Assert.EndsWith("/Interface/Base/Users.aspx", browser.Url.AbsolutePath)
        Assert.DoesNotContain(">" & bob & "<", browser.Html)
        Assert.Contains(">" & alice & "<", browser.Html)
    End Sub

    <Fact>
    Public Sub AUserNameAlreadyTakenIsRefused()
        Dim browser = SignInWithRole()
        Dim name = "dave" & Guid.NewGuid().ToString("N").Substring(0, 8)
        CreateUser(browser, "Interface/Base/CreateUser.aspx", name)
        CreateUser(browser, "Interface/Base/CreateUser.aspx", name.ToUpperInvariant())
        Assert.EndsWith("/Interface/Base/CreateUser.aspx", browser.Url.AbsolutePath)
        Assert.Contains("is already in use", browser.Html)
        browser.Open("Interface/Base/Users.aspx")
        Assert.Single(Regex.Matches(browser.Html, ">" & name & "<", RegexOptions.IgnoreCase).Cast(Of Match)())
    End Sub

    <Fact>
    Public Sub AMissingRequiredFieldIsRefused()
        Dim browser = SignInWithRole()
        CreateUser(browser, "Interface/Base/CreateUser.aspx", "")
        Assert.EndsWith("/Interface/Base/CreateUser.aspx", browser.Url.AbsolutePath)
        Assert.Matches("<span id=""[^""]*RequiredFieldValidatorUserName""(?![^>]*display:none)", browser.Html)

        ' A reseller has no roles of its own yet, so a user of its own cannot be given the role it needs.
        Dim reseller = "erin" & Guid.NewGuid().ToString("N").Substring(0, 8)
        CreateUser(browser, "Interface/Base/CreateUser.aspx", reseller, "DropDownListUserType", "2")
        Dim resellerId = UserId(browser, reseller)
        CreateUser(browser, "Interface/Base/CreateUserUser.aspx?userid=" & resellerId, "frank" & resellerId)
        Assert.EndsWith("/Interface/Base/CreateUserUser.aspx", browser.Url.AbsolutePath)
        Assert.Contains("The role is required.", browser.Html)
        browser.Open("Interface/Base/UserUsers.aspx?userid=" & resellerId)
        Assert.DoesNotContain(">frank" & resellerId & "<", browser.Html)
    End Sub
End Class
