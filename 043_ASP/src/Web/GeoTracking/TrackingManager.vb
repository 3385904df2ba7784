Imports System.Globalization
Imports TCAdmin.GeoTracking.SDK.Objects

Namespace Web.GeoTracking
    ''' <summary>
    ''' Code-behind of the tracking manager's callback (~/Interface/GeoTracking/CallBacks/TrackingManager.aspx?since=):
    ''' what the tracking manager asks as it follows the assets live: the assets whose position was
    ''' reported after the time it sends (all without one), and the time of this answer ({now,
    ''' assets}), to send on its next request.
    ''' </summary>
    Public Class TrackingManager
        Inherits TrackingCallback

        Protected Overrides Function GetAnswer() As Object
            Dim now As Date = Date.UtcNow
            Dim since As Date = Date.MinValue
            Dim asked As String = Me.Request.QueryString("since")
            If Not String.IsNullOrEmpty(asked) AndAlso Not Date.TryParse(asked, CultureInfo.InvariantCulture, DateTimeStyles.AdjustToUniversal Or DateTimeStyles.AssumeUniversal, since) Then Return Nothing
            Dim assets As List(Of Asset) = TCAdmin.SDK.Objects.ObjectBase.GetList(Of Asset)().Where(Function(a) a.LastUpdate > since).ToList()
            Return New Dictionary(Of String, Object) From {{"now", now.ToString("o", CultureInfo.InvariantCulture)}, {"assets", assets.Select(AddressOf Describe).ToList()}}
        End Function
    End Class
End Namespace
