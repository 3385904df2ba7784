Imports System.IO
Imports System.Net.Http

''' <summary>J22: the live tracking map and its callbacks, answering from the tracked assets in the store.</summary>
<Collection("Site")>
Public Class GeoTrackingTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
        ' The assets that devices reported (outside programs), in the store before the site first reads them.
        Dim file = Path.Combine(site.Data, "TCAdmin.GeoTracking.SDK.Objects.Asset.xml")
        If Not IO.File.Exists(file) Then IO.File.WriteAllText(file,
            "<Objects Class=""TCAdmin.GeoTracking.SDK.Objects.Asset"">" &
            "<Object Id=""1""><Value Name=""Name"">Truck 1</Value><Value Name=""Latitude"">13.6987</Value><Value Name=""Longitude"">-89.19062</Value><Value Name=""LastUpdate"">2026-01-10T10:00:00Z</Value></Object>" &
            "<Object Id=""2""><Value Name=""Name"">Van 2</Value><Value Name=""Latitude"">48.85</Value><Value Name=""Longitude"">2.35</Value><Value Name=""LastUpdate"">2026-01-10T12:00:00Z</Value></Object>" &
            "</Objects>")
    End Sub

    <Fact>
    Public Sub TheLiveMapAsksTheMapCallbackForTheTrackedAssets()
        Dim browser = Site.SignIn()
        Dim api = Regex.Match(browser.Open("Interface/GeoTracking/LiveTracking.aspx"), "data-mapapi=""/([^""]+)""")
        Assert.True(api.Success, browser.Html)
        Dim answer = browser.Open(api.Groups(1).Value)
        Assert.Contains("""name"":""Truck 1"",""lat"":13.6987,""lon"":-89.19062", answer)
        Assert.Contains("""name"":""Van 2""", answer)
    End Sub

    <Fact>
    Public Sub TheCallbacksAnswerTheAssetsInViewOrMovedSinceAndRefuseWhatTheyCannotRead()
        Dim browser = Site.SignIn()
        Dim inView = browser.Open("Interface/GeoTracking/CallBacks/MapApi.aspx?bbox=-90,13,-89,14")
        Assert.Contains("Truck 1", inView)
        Assert.DoesNotContain("Van 2", inView)
        Dim moved = browser.Open("Interface/GeoTracking/CallBacks/TrackingManager.aspx?since=2026-01-10T11:00:00Z")
        Assert.Matches("^\{""now"":""[^""]+"",""assets"":\[\{""id"":2,", moved)
        Assert.DoesNotContain("Truck 1", moved)
        Assert.StartsWith("400", Assert.Throws(Of HttpRequestException)(Function() browser.Open("Interface/GeoTracking/CallBacks/MapApi.aspx?bbox=-90,13")).Message)
        Assert.StartsWith("400", Assert.Throws(Of HttpRequestException)(Function() browser.Open("Interface/GeoTracking/CallBacks/TrackingManager.aspx?since=yesterday")).Message)
    End Sub
End Class
