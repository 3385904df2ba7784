Namespace Web.GeoTracking
    ''' <summary>
    ''' Code-behind of the live tracking control (~/Interface/GeoTracking/UserControls/LiveTracking.ascx):
    ''' the list of assets to show and follow beside the map (in live mode), in a splitter; its
    ''' script ties the list to the map's tracking manager in the browser.
    ''' </summary>
    Public Class LiveTracking1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadListBoxTracking As Telerik.Web.UI.RadListBox
        Protected WithEvents RadPaneLeft As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitBar1 As Telerik.Web.UI.RadSplitBar
        Protected WithEvents Map1 As Global.Web.GeoTracking.Map
        Protected WithEvents MainPane As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    End Class
End Namespace
