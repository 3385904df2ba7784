Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's user package settings
    ''' (~/Interface/GameHosting/UserControls/UserPackageDetails.ascx): whether the package's game and voice
    ''' servers use only its assigned IPs. The user package form has no place that loads a module's control,
    ''' and no page loads this one: it holds its fields only.
    ''' </summary>
    Public Class UserPackageDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxUseIpsForGameServers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUseIpsForVoiceServers As TCAdmin.SDK.Web.UI.CheckBox
    End Class
End Namespace
