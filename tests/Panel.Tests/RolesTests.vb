Imports System.Net.Http

''' <summary>J04: roles and the permissions they give.</summary>
<Collection("Site")>
Public Class RolesTests
    Private ReadOnly Site As Site
    ''' <summary>The permission of the users list (~/Interface/Base/Users.aspx): its module and PageId.</summary>
    Private Const UsersPermission As String = "07405876-e8c2-4b24-a774-4ef57f596384:3"

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>As the administrator: makes a role with the users list's permission (and the fields given) and a user with that role; returns the role's id and the user's name.</summary>
    Friend Shared Function CreateRoleAndUser(admin As Browser, ParamArray more As String()) As (RoleId As String, UserName As String)
        Dim role = "Operators " & Guid.NewGuid().ToString("N")
        admin.Open("Interface/Base/CreateRole.aspx")
        admin.Post("save", {"TextBoxRoleName", role, UsersPermission, "on"}.Concat(more).ToArray())
        Assert.EndsWith("/Interface/Base/Roles.aspx", admin.Url.AbsolutePath)

        ' The user form lists every role (the roles list shows only its first page).
        Dim name = "oper" & Guid.NewGuid().ToString("N").Substring(0, 8)
        admin.Open("Interface/Base/CreateUser.aspx")
        Dim found = Regex.Match(admin.Html, "<option value=""(\d+)"">" & role & "<")
        Assert.True(found.Success, role & " is not in the roles of the user form")
        admin.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "DropDownListRole", found.Groups(1).Value)
        Return (found.Groups(1).Value, name)
    End Function

    Friend Shared Function SignInAs(site As Site, name As String) As Browser
        Dim browser As New Browser(site.Address)
        browser.Open("Interface/Base/Login.aspx")
        browser.Post("ButtonLogin", "TextBoxUserId", name, "TextBoxPassword", "Secret-" & name)
        Return browser
    End Function

    Private Shared Sub AssertRefused(browser As Browser, page As String)
        Dim refused = Assert.Throws(Of HttpRequestException)(Function() browser.Open(page))
        Assert.StartsWith("403 ", refused.Message)
    End Sub

    <Fact>
    Public Sub AUserOpensThePagesOfItsRoleOnly()
        Dim created = CreateRoleAndUser(Site.SignIn())
        Dim user = SignInAs(Site, created.UserName)
        user.Open("Interface/Base/Users.aspx")
        Assert.EndsWith("/Interface/Base/Users.aspx", user.Url.AbsolutePath)
        AssertRefused(user, "Interface/Base/Roles.aspx")
    End Sub

    <Fact>
    Public Sub ADisabledRoleGivesNoPermissionButTheAccountPagesStayOpen()
        Dim admin = Site.SignIn()
        Dim created = CreateRoleAndUser(admin)
        admin.Open("Interface/Base/EditRole.aspx?roleid=" & created.RoleId)
        admin.Post("save", "CheckBoxRoleEnabled", Nothing)
        Assert.Contains("The role has been saved.", admin.Html)

        Dim user = SignInAs(Site, created.UserName)
        AssertRefused(user, "Interface/Base/Users.aspx")
        user.Open("Interface/Base/EditMyDetails.aspx")
        Assert.EndsWith("/Interface/Base/EditMyDetails.aspx", user.Url.AbsolutePath)
    End Sub
End Class
