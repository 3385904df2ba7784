Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the Steam game downloader tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessSteamGameDownloader.ascx): downloads a game's files
    ''' through Steam to a server.
    ''' </summary>
    Public Class ProcessSteamGameDownloader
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
        Protected WithEvents LabelInformation As TCAdmin.SDK.Web.UI.Label
    End Class
End Namespace
