Namespace Web.GeoTracking
    ''' <summary>
    ''' Code-behind of the map panel (~/Interface/GeoTracking/UserControls/OpenLayers.ascx): a panel
    ''' holding the tracking SDK's map control, which shows the tracked assets.
    ''' </summary>
    Public Class OpenLayers
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Panel1 As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents OpenLayersWrapper1 As TCAdmin.GeoTracking.SDK.Web.UI.OpenLayersWrapper
    End Class
End Namespace
