Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice server ban editor (~/Interface/GameHosting/UserControls/Grid/TeamSpeakBanEdit.ascx):
    ''' an IP address banned from the virtual voice server for some minutes (0: for good).
    ''' </summary>
    Public Class TeamSpeakBanEdit
        Inherits TeamSpeakItemEdit(Of VoiceServerBan)

        Protected WithEvents LabelIpAddress As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxIpAddress As TCAdmin.SDK.Web.UI.MaskedTextBox
        Protected WithEvents LabelBanMinutes As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxIpBanTime As TCAdmin.SDK.Web.UI.NumericTextBox

        Protected Overrides Sub Show(ban As VoiceServerBan)
            If ban.IpAddress.Length > 0 Then Me.TextBoxIpAddress.TextWithLiterals = ban.IpAddress
            Me.NumericTextBoxIpBanTime.Value = ban.Minutes
        End Sub

        Protected Overrides Sub Fill(ban As VoiceServerBan)
            ban.IpAddress = Me.TextBoxIpAddress.TextWithLiterals.Trim()
            ban.Minutes = CInt(If(Me.NumericTextBoxIpBanTime.Value, 0))
        End Sub
    End Class
End Namespace
