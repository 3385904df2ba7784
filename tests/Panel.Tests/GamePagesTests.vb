''' <summary>The game's query monitoring and game-tracker settings (J13), and the pages of a game service (J14).</summary>
<Collection("Site")>
Public Class GamePagesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub AGamesQueryMonitoringAndGameTrackerSettingsAreSaved()
        Dim browser = Site.SignIn()
        Dim id = GamesTests.CreateGame(browser, "Monitored" & Guid.NewGuid().ToString("N").Substring(0, 8))

        browser.Open("Interface/GameHosting/GameQueryMonitoring.aspx?gameid=" & id)
        Assert.Contains("value=""300""", browser.Html)
        browser.Post("save", "NumericTextBoxQueryInterval", "120", "CheckBoxEnableQueryFailureDetection", "on", "NumericTextBoxStatsCollectionInterval", "60")
        Assert.Contains("The stats collection interval must be equal or greater than the query interval.", browser.Html)
        browser.Post("save", "NumericTextBoxQueryInterval", "120", "CheckBoxEnableQueryFailureDetection", "on", "NumericTextBoxStatsCollectionInterval", "600")
        Assert.Contains("The query monitoring settings have been saved.", browser.Html)
        browser.Open("Interface/GameHosting/GameQueryMonitoring.aspx?gameid=" & id)
        Assert.Contains("value=""120""", browser.Html)
        Assert.Matches("<input id=""[^""]*CheckBoxEnableQueryFailureDetection""[^>]*checked", browser.Html)

        browser.Open("Interface/GameHosting/GameTrackerDotComConfig.aspx?gameid=" & id)
        browser.PostBack("LinkButtonDownloadGames")
        Assert.Contains("The game-tracker site can&#39;t be reached.", browser.Html)
        browser.Post("save", "CheckBoxEnableIntegration", "on", "TextBoxCustom350x20BannerForumCode", "[img]/b/$[IpAddress]/$[Port][/img]")
        Assert.Contains("The game-tracker settings have been saved.", browser.Html)
        browser.Open("Interface/GameHosting/GameTrackerDotComConfig.aspx?gameid=" & id)
        Assert.Matches("<input id=""[^""]*CheckBoxEnableIntegration""[^>]*checked", browser.Html)
        Assert.Contains("[img]/b/$[IpAddress]/$[Port][/img]", browser.Html)
    End Sub
End Class
