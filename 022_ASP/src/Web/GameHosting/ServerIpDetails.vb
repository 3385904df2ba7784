Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's server IP settings (~/Interface/GameHosting/UserControls/ServerIpDetails.ascx):
    ''' whether new game and voice servers may use the IP. The server IP form has no place that loads a
    ''' module's control, and no page loads this one: it holds its fields only.
    ''' </summary>
    Public Class ServerIpDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxUseNewGameServers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUseNewVoiceServers As TCAdmin.SDK.Web.UI.CheckBox
    End Class
End Namespace
