Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServiceBandwidth.ascx): the network use of the running service; the monitor stand-in measures none, so the cell stays empty.
    ''' </summary>
    Public Class ServiceBandwidth
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelBandwidth As TCAdmin.SDK.Web.UI.Label
    End Class
End Namespace
