Imports System.Globalization
Imports TCAdmin.GeoTracking.SDK.Objects

Namespace Web.GeoTracking
    ''' <summary>
    ''' Code-behind of the map callback (~/Interface/GeoTracking/CallBacks/MapApi.aspx?bbox=): the
    ''' assets to draw as markers, those within the map's view when it sends one (bbox: left, bottom,
    ''' right, top, in degrees of longitude and latitude), else all.
    ''' </summary>
    Public Class MapApi
        Inherits TrackingCallback

        Protected Overrides Function GetAnswer() As Object
            Dim assets As IEnumerable(Of Asset) = TCAdmin.SDK.Objects.ObjectBase.GetList(Of Asset)()
            Dim bbox As String = Me.Request.QueryString("bbox")
            If Not String.IsNullOrEmpty(bbox) Then
                Dim edges As Double() = Nothing
                Try
                    edges = bbox.Split(","c).Select(Function(v) Double.Parse(v, NumberStyles.Float, CultureInfo.InvariantCulture)).ToArray()
                Catch ex As FormatException
                End Try
                If edges Is Nothing OrElse edges.Length <> 4 Then Return Nothing
                assets = assets.Where(Function(a) a.Longitude >= edges(0) AndAlso a.Latitude >= edges(1) AndAlso a.Longitude <= edges(2) AndAlso a.Latitude <= edges(3))
            End If
            Return assets.Select(AddressOf Describe).ToList()
        End Function
    End Class
End Namespace
