Namespace Web.GeoTracking
    ''' <summary>
    ''' Code-behind of the live tracking page (~/Interface/GeoTracking/LiveTracking.aspx): the map
    ''' panel, whose map asks the map callback for the tracked assets.
    ''' </summary>
    Public Class LiveTracking
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents LiveTracking1 As Global.Web.GeoTracking.OpenLayers
    End Class
End Namespace
