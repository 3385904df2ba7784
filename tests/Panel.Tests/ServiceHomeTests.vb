Imports System.IO

''' <summary>J14: a game service's home, its actions tab and the service grid's columns of the running process.</summary>
<Collection("Site")>
Public Class ServiceHomeTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub TheHomeWithoutAServiceShowsNone()
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/ServiceHome.aspx")
        Assert.DoesNotContain("An error occurred", browser.Html)
        Assert.DoesNotContain("LinkButtonStart", browser.Html)
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=999999")
        Assert.DoesNotContain("An error occurred", browser.Html)
    End Sub
End Class
