Namespace Web.GeoTracking
    ''' <summary>
    ''' Code-behind of the map control (~/Interface/GeoTracking/UserControls/Map.ascx): the map's
    ''' script block and its tracking manager (the tracking SDK's control, which the live tracking
    ''' control's script reaches through TrackingManager).
    ''' </summary>
    Public Class Map
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
        Protected WithEvents TrackingManager1 As TCAdmin.GeoTracking.SDK.Web.UI.TrackingManager

        ''' <summary>Set by the live tracking control: the map follows the assets as they move.</summary>
        Public Property LiveMode As Boolean

        Public ReadOnly Property TrackingManager As TCAdmin.GeoTracking.SDK.Web.UI.TrackingManager
            Get
                Return Me.TrackingManager1
            End Get
        End Property
    End Class
End Namespace
