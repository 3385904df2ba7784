Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's user package settings
    ''' (~/Interface/GameHosting/UserControls/UserPackageDetails.ascx), a tab of the user package form:
    ''' whether the package's game and voice servers use only its assigned IPs, kept with the user
    ''' package by name (UseIpsForGameServers, UseIpsForVoiceServers).
    ''' </summary>
    Public Class UserPackageDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxUseIpsForGameServers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUseIpsForVoiceServers As TCAdmin.SDK.Web.UI.CheckBox

        Private Function Settings() As Dictionary(Of Control, String)
            Return Global.Web.Base.SettingsFields.Named(CheckBoxUseIpsForGameServers, CheckBoxUseIpsForVoiceServers)
        End Function

        Public Sub LoadSettings(userPackage As UserPackage)
            Global.Web.Base.SettingsFields.ShowSettings(userPackage, Settings())
        End Sub

        Public Sub SaveSettings(userPackage As UserPackage)
            Global.Web.Base.SettingsFields.TakeSettings(userPackage, Settings())
        End Sub
    End Class
End Namespace
