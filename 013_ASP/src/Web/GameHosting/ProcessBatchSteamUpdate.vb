Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch Steam update tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchSteamUpdate.ascx): updates the game services
    ''' of the servers chosen through Steam.
    ''' </summary>
    Public Class ProcessBatchSteamUpdate
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Web.Base.ServerSelection
        Protected WithEvents LabelSteamUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSteamPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSteamGuardCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamGuardCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonRequestSteamGuardCode As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderSteamLogin As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServers As TCAdmin.SDK.Web.UI.ListBox
    End Class
End Namespace
