Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the Steam account settings (~/Interface/GameHosting/UserControls/SteamAccount.ascx):
    ''' the account and password that game updates sign in to Steam with, and the Steam API key, kept
    ''' in the system settings (Steam itself can't be had here).
    ''' </summary>
    Public Class SteamAccount1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabSteamInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripSteamAccount As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelSteamAccount As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamAccount As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSteamPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelInformation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSteamApiKey As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSteamApiKey As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSteamApiKeyHelp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PageViewSteamInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageSteamAccount As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.IsPostBack Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            Me.TextBoxSteamAccount.Text = settings("SteamAccount")
            Me.TextBoxSteamApiKey.Text = settings("SteamApiKey")
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            settings("SteamAccount") = Me.TextBoxSteamAccount.Text.Trim()
            ' A password left empty keeps the one saved before.
            If Me.TextBoxSteamPassword.Text.Length > 0 Then settings("SteamPassword") = Me.TextBoxSteamPassword.Text
            settings("SteamApiKey") = Me.TextBoxSteamApiKey.Text.Trim()
            settings.Save()
            Me.TabToolBar1.ShowInformation("The Steam account has been saved.")
        End Sub
    End Class
End Namespace
