Imports System.Globalization
Imports TCAdmin.GeoTracking.SDK.Objects

Namespace Web.GeoTracking
    ''' <summary>
    ''' The geo tracking callbacks (~/Interface/GeoTracking/CallBacks/*.aspx): each answers what the
    ''' map asks from the browser with JSON in place of the page: the tracked assets it names, each as
    ''' {id, name, lat, lon, updated}; a request it can't read gets 400.
    ''' </summary>
    Public MustInherit Class TrackingCallback
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

        ''' <summary>The answer to the request; Nothing when the request can't be read.</summary>
        Protected MustOverride Function GetAnswer() As Object

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim answer As Object = GetAnswer()
            Me.Response.Clear()
            If answer Is Nothing Then
                Me.Response.StatusCode = 400
            Else
                Me.Response.ContentType = "application/json"
                Me.Response.Write(New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(answer))
            End If
            Me.Response.End()
        End Sub

        Protected Shared Function Describe(asset As Asset) As Dictionary(Of String, Object)
            Return New Dictionary(Of String, Object) From {{"id", asset.Id}, {"name", asset.Name}, {"lat", asset.Latitude}, {"lon", asset.Longitude},
                {"updated", asset.LastUpdate.ToString("o", CultureInfo.InvariantCulture)}}
        End Function
    End Class
End Namespace
