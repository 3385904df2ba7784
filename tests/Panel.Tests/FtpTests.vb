''' <summary>J23: my FTP details and a user's FTP details (the custom virtual directories of the user's FTP account).</summary>
<Collection("Site")>
Public Class FtpTests
    Private Const EditorSave As String = "VirtualFileSystem1$TabToolBar1$RadToolBar1$save"
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>The texts of the virtual directory tree's nodes that are links (the visible ones).</summary>
    Private Shared Function TreeNodes(browser As Browser) As String()
        Dim tree = Regex.Match(browser.Html, "RadTreeViewVirtualDirectories""[^>]*>(.*?)</div>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Matches(tree, ">([^<>]+)</a>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    <Fact>
    Public Sub MyFtpDetailsAreSavedAndShown()
        Dim browser = Site.SignIn()
        Dim name = "logs" & Guid.NewGuid().ToString("N").Substring(0, 6)
        browser.Open("Interface/TCAdminFtp/EditMyDetails.aspx")
        browser.Post(EditorSave, "TextBoxVirtualDirectoryName", name, "TextBoxPhysicalPath", "/srv/" & name, "CheckBoxPermissionRead", "on")
        Assert.Contains("The FTP account has been saved.", browser.Html)

        browser.Open("Interface/TCAdminFtp/EditMyDetails.aspx")
        Dim index = Array.IndexOf(TreeNodes(browser).Where(Function(t) Not t.StartsWith("Add ") AndAlso Not t.Contains("*")).ToArray(), name) - 1
        Assert.True(index >= 0, String.Join(", ", TreeNodes(browser)))
        browser.PostBack("RadTreeViewVirtualDirectories", "__EVENTARGUMENT", "dir:" & index)
        Assert.Contains($"value=""/srv/{name}""", browser.Html)
        Assert.Contains("CheckBoxPermissionRead"" checked=""checked""", browser.Html)
    End Sub

    <Fact>
    Public Sub AUsersFtpDetailsRefuseAnEmptyPathAndLastOverARestart()
        Dim browser = Site.SignIn()
        ' A user, with the role that the user form asks for.
        Dim role = "FTP " & Guid.NewGuid().ToString("N")
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", role)
        Dim user = "ftp" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateUser.aspx")
        browser.Post("save", "TextBoxLabelUserName", user, "TextBoxPassword", "Secret-" & user, "DropDownListRole", ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.Role", "Name", role))
        Dim page = "Interface/TCAdminFtp/EditUser.aspx?userid=" & ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.User", "UserName", user)

        browser.Open(page)
        browser.Post(EditorSave, "TextBoxVirtualDirectoryName", "game", "TextBoxPhysicalPath", "/srv/game")
        browser.PostBack("RadTreeViewVirtualDirectories", "__EVENTARGUMENT", "new:Name:0")
        browser.Post(EditorSave, "TextBoxFileNames", "")
        Assert.Contains("The file names are required.", browser.Html)
        browser.Post(EditorSave, "TextBoxFileNames", "*.cfg", "CheckBoxFilePermissionWrite", "on")
        Assert.Equal({"New virtual directory", "game", "*.cfg"}, TreeNodes(browser).Take(3))

        Site.Restart()
        browser = Site.SignIn()
        browser.Open(page)
        Assert.Equal({"New virtual directory", "game", "*.cfg"}, TreeNodes(browser).Take(3))
        browser.PostBack("RadTreeViewVirtualDirectories", "__EVENTARGUMENT", "rule:0:0")
        Assert.Contains("CheckBoxFilePermissionWrite"" checked=""checked""", browser.Html)
        ' Each user has an account of its own.
        browser.Open("Interface/TCAdminFtp/EditMyDetails.aspx")
        Assert.DoesNotContain("*.cfg", TreeNodes(browser))
    End Sub
End Class
