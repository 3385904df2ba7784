Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServiceMemoryLimit.ascx): the memory limit of the running service; no limit is kept here, so the cell stays empty.
    ''' </summary>
    Public Class ServiceMemoryLimit
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelMemoryLimit As TCAdmin.SDK.Web.UI.Label
    End Class
End Namespace
