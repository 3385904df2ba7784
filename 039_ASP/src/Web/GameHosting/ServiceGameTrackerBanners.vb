Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceGameTrackerBanners.aspx: the
    ''' ServiceGameTrackerBanners1 control shows the game-tracker banners of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceGameTrackerBanners
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceGameTrackerBanners1 As Global.Web.GameHosting.ServiceGameTrackerBanners1
    End Class
End Namespace
