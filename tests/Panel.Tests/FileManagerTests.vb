''' <summary>J14's file manager and J19's public file-system pages that its downloads and uploads go through.</summary>
<Collection("Site")>
Public Class FileManagerTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>A service whose game's file manager allows downloads, uploads and editing .txt files.</summary>
    Private Function CreateService() As (Id As String, Folder As String)
        Return ServiceTasksTests.CreateService(Site, "CheckBoxEnableDownloads", "on", "CheckBoxEnableUploads", "on", "TextBoxEditExtensions", "txt")
    End Function

    <Fact>
    Public Sub AFileUploadedThroughTheFileManagerLandsInTheServiceFolderAndDownloadsBack()
        ' A maximum editable size of 0 disables editing.
        Dim service = ServiceTasksTests.CreateService(Site, "CheckBoxEnableDownloads", "on", "CheckBoxEnableUploads", "on", "TextBoxEditExtensions", "txt", "NumericTextBoxMaxEditableSize", "0")
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/FileManager.aspx?serviceid=" & service.Id)
        browser.Post("Upload")
        Assert.EndsWith("/Public/FileSystem/Upload.aspx", browser.Url.AbsolutePath)
        Dim content = "hostname ""Test " & Guid.NewGuid().ToString("N") & """" & vbLf & "ü" & vbLf
        browser.PostFile("ButtonUpload", "inputFile1", "server.txt", content)
        Assert.Contains("server.txt uploaded.", browser.Html)
        Assert.Equal(content, IO.File.ReadAllText(IO.Path.Combine(service.Folder, "server.txt")))

        browser.Open("Interface/GameHosting/FileManager.aspx?serviceid=" & service.Id)
        Assert.Contains(">server.txt<", browser.Html)
        Assert.DoesNotMatch("name=""[^""]*\$ImageButtonEdit""", browser.Html)
        browser.Post(Nothing, "ImageButtonDownload", "")
        Assert.EndsWith("/Public/FileSystem/Download.aspx", browser.Url.AbsolutePath)
        Assert.Equal(content, browser.Html)
    End Sub

    <Fact>
    Public Sub TheFileManagerMakesAFolderEditsAFileAndDeletesTheRowsTicked()
        Dim service = CreateService()
        IO.File.WriteAllText(IO.Path.Combine(service.Folder, "motd.txt"), "Welcome")
        IO.File.WriteAllText(IO.Path.Combine(service.Folder, "game.bin"), "binary")
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/FileManager.aspx?serviceid=" & service.Id)
        browser.Post("NewFolder")
        Assert.Contains("Enter the folder's name.", browser.Html)
        browser.Post("NewFolder", "HiddenFieldRename", "maps")
        Assert.True(IO.Directory.Exists(IO.Path.Combine(service.Folder, "maps")))

        ' Only the .txt file may be edited; the editor's Save writes it.
        Assert.Single(Regex.Matches(browser.Html, "name=""[^""]*\$ImageButtonEdit"""))
        browser.Post(Nothing, "ImageButtonEdit", "")
        Assert.Matches(">\s*Welcome</textarea>", browser.Html)
        browser.Post("save", "TextBoxEditor", "Welcome back")
        Assert.Equal("Welcome back", IO.File.ReadAllText(IO.Path.Combine(service.Folder, "motd.txt")))

        ' The folder is the first row.
        browser.Post("delete", "SelectCheckBox", "on")
        Assert.False(IO.Directory.Exists(IO.Path.Combine(service.Folder, "maps")))
        Assert.True(IO.File.Exists(IO.Path.Combine(service.Folder, "game.bin")))
    End Sub

    <Fact>
    Public Sub APublicFileSystemRequestWithoutAJobHandedOverIsRefused()
        Dim service = CreateService()
        IO.File.WriteAllText(IO.Path.Combine(service.Folder, "once.txt"), "once")
        Dim browser = Site.SignIn()
        Dim refused = Assert.Throws(Of Net.Http.HttpRequestException)(Function() browser.Open("Public/FileSystem/Download.aspx?job=" & Guid.NewGuid().ToString("N")))
        Assert.StartsWith("404 ", refused.Message)

        ' A download handed over is sent once.
        browser.Open("Interface/GameHosting/FileManager.aspx?serviceid=" & service.Id)
        browser.Post(Nothing, "ImageButtonDownload", "")
        Assert.Equal("once", browser.Html)
        refused = Assert.Throws(Of Net.Http.HttpRequestException)(Function() browser.Open(browser.Url.PathAndQuery.TrimStart("/"c)))
        Assert.StartsWith("404 ", refused.Message)
    End Sub
End Class
