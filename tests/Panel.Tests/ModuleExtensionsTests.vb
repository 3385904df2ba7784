''' <summary>The game hosting module's parts of the base forms, and the settings controls of the recurring tasks' actions.</summary>
<Collection("Site")>
Public Class ModuleExtensionsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub AFileServersGameHostingSettingsAreSavedAndShownAgain()
        Dim browser = Site.SignIn()
        Dim name = "Files " & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateFileServer.aspx")
        browser.Post("save", "TextBoxName", name, "TextBoxFtpIp", "127.0.0.1", "CheckBoxEnableGameDownload", "on", "TextBoxPathToGameFiles", "/games/files",
                     "CheckBoxEnableFastDownload", "on", "TextBoxFastDownloadUrl", "http://127.0.0.1/fastdl")
        Dim id = Regex.Match(browser.Html, "fileserverid=(\d+)""[^>]*>" & name & "<").Groups(1).Value
        Site.Restart()
        browser = Site.SignIn()
        browser.Open("Interface/Base/EditFileServer.aspx?fileserverid=" & id)
        Assert.Matches("id=""[^""]*CheckBoxEnableGameDownload""[^>]*checked", browser.Html)
        Assert.Contains("value=""/games/files""", browser.Html)
        Assert.Contains("value=""http://127.0.0.1/fastdl""", browser.Html)
        ' Unticked and saved again, it stays unticked; the other module's values stay.
        browser.Post("save", "CheckBoxEnableGameDownload", Nothing)
        Assert.Contains("The file server has been saved.", browser.Html)
        browser.Open("Interface/Base/EditFileServer.aspx?fileserverid=" & id)
        Assert.DoesNotMatch("id=""[^""]*CheckBoxEnableGameDownload""[^>]*checked", browser.Html)
        Assert.Contains("value=""http://127.0.0.1/fastdl""", browser.Html)
    End Sub
End Class
