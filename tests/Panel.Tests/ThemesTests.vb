Imports System.Net.Http

''' <summary>J10: custom themes, their combined stylesheet and their choice at sign-in.</summary>
<Collection("Site")>
Public Class ThemesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Creates a theme of that name with the fields given and returns its full id (OWNER:THEMEID), from its row link in the list.</summary>
    Private Shared Function CreateTheme(browser As Browser, name As String, ParamArray more As String()) As String
        browser.Open("Interface/Base/CreateTheme.aspx")
        browser.Post("save", {"TextBoxName", name}.Concat(more).ToArray())
        Dim found = Regex.Match(browser.Html, "themeowner=(\d+)&amp;themeid=([\w-]+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the themes list")
        Return found.Groups(1).Value & ":" & found.Groups(2).Value
    End Function

    <Fact>
    Public Sub AThemeIsCreatedListedAndEdited()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateTheme.aspx")
        browser.Post("save", "TextBoxName", "")
        Assert.Contains("The theme's name is required.", browser.Html)

        Dim name = "Ocean" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CreateTheme(browser, name).Split(":"c)
        browser.Open($"Interface/Base/EditTheme.aspx?themeowner={id(0)}&themeid={id(1)}")
        Assert.Contains($"value=""{name}""", browser.Html)
        browser.Post("save", "TextBoxPageTitle", "")
        Assert.Contains("The page title is required.", browser.Html)
        browser.Post("save", "TextBoxPageTitle", "Ocean - ")
        Assert.Contains("The theme has been saved.", browser.Html)
        Assert.Contains("value=""Ocean - """, browser.Open($"Interface/Base/EditTheme.aspx?themeowner={id(0)}&themeid={id(1)}"))
    End Sub

    <Fact>
    Public Sub TheCombinedStylesheetHoldsTheThemesFiles()
        Dim browser = Site.SignIn()
        Dim id = CreateTheme(browser, "Combined" & Guid.NewGuid().ToString("N").Substring(0, 6), "RadColorPickerItemValue", "#123456")
        Dim css = browser.Open("CssCombine.ashx?theme=" & Uri.EscapeDataString(id))
        ' The system theme's stylesheets, with the theme's option in place of its token.
        Assert.Contains("** Theme.css **", css)
        Assert.Contains("font: 13px sans-serif", css)
        Assert.Contains("** Options.css **", css)
        Assert.Contains("background-color: #123456", css)
        Assert.DoesNotContain("%Theme.", css)
        ' A system theme alone keeps its own values; a theme that names a path is refused.
        Assert.Contains("background-color: #ffffff", browser.Open("CssCombine.ashx?theme=Default"))
        Dim refused = Assert.Throws(Of HttpRequestException)(Function() browser.Open("CssCombine.ashx?theme=..%2F..%2Fbin"))
        Assert.StartsWith("400", refused.Message)
        Assert.StartsWith("400", Assert.Throws(Of HttpRequestException)(Function() browser.Open("CssCombine.ashx")).Message)
    End Sub

    <Fact>
    Public Sub ACreatedThemeIsOfferedAtLoginAndUsedOnceChosen()
        Dim browser = Site.SignIn()
        Dim name = "Chosen" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CreateTheme(browser, name, "TextBoxHtmlHeader", "<div id=""ChosenHeader"">" & name & "</div>")
        Dim link = "CssCombine.ashx?theme=" & Uri.EscapeDataString(id)

        Dim visitor As New Browser(Site.Address)
        Assert.Contains($"<option value=""{id}"">{name}</option>", visitor.Open("Interface/Base/Login.aspx"))
        visitor.Open("Interface/Base/Login.aspx?theme=" & Uri.EscapeDataString(id))
        visitor.Post("ButtonLogin", "TextBoxUserId", Site.User, "TextBoxPassword", Site.Password)
        Assert.Contains(link, visitor.Html, StringComparison.OrdinalIgnoreCase)
        Assert.Contains("<div id=""ChosenHeader"">", visitor.Html)

        Assert.DoesNotContain(link, browser.Open("Interface/Base/Home.aspx"), StringComparison.OrdinalIgnoreCase)
        Assert.DoesNotContain("ChosenHeader", browser.Html)
    End Sub

    <Fact>
    Public Sub AUserMakesAsManyThemesAsItsRoleAllowsAndSeesItsOwnOnly()
        Dim admin = Site.SignIn()
        Dim systemTheme = "System" & Guid.NewGuid().ToString("N").Substring(0, 6)
        CreateTheme(admin, systemTheme)
        ' A role that opens the themes list and the create page, with the default limit of one theme.
        Dim role = "Designers " & Guid.NewGuid().ToString("N")
        admin.Open("Interface/Base/CreateRole.aspx")
        admin.Post("save", "TextBoxRoleName", role, "07405876-e8c2-4b24-a774-4ef57f596384:47", "on", "07405876-e8c2-4b24-a774-4ef57f596384:48", "on")
        Dim roleId = ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.Role", "Name", role)
        Dim name = "designer" & Guid.NewGuid().ToString("N").Substring(0, 8)
        admin.Open("Interface/Base/CreateUser.aspx")
        admin.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "DropDownListRole", roleId)

        Dim user = RolesTests.SignInAs(Site, name)
        Dim own = "Own" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim ownerId = CreateTheme(user, own).Split(":"c)(0)
        Assert.DoesNotContain(">" & systemTheme & "<", user.Html)
        user.Open("Interface/Base/CreateTheme.aspx")
        user.Post("save", "TextBoxName", own & "2")
        Assert.Contains("You have reached the number of themes your role allows.", user.Html)
        Assert.DoesNotContain(own & "2", user.Open("Interface/Base/Themes.aspx"))
        ' The user goes again, so that the users list keeps the length the other tests expect.
        admin.Open("Interface/Base/DeleteUser.aspx?userid=" & ownerId)
        admin.Post("delete")
    End Sub
End Class
