Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the grid column control ServiceStatus
    ''' (~/Interface/Base/UserControls/Grid/GridColumns/ServiceStatus.ascx): the status of the row's
    ''' game or voice service, by its ServiceId. The services and their status come with the game
    ''' hosting part; until then the label stays empty.
    ''' </summary>
    Public Class ServiceStatus
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HiddenFieldServiceId As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldServiceStatus As TCAdmin.SDK.Web.UI.HiddenField
    End Class
End Namespace
