Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's server settings (~/Interface/GameHosting/UserControls/ServerDetails.ascx):
    ''' the module's tab of a server's form, whose settings it keeps with the server by name (the field's
    ''' name without its kind: GameFilesPath, which the create game guide reads, FastDownloadSavePath,
    ''' which the fast download sync reads...). An unset one shows the markup's value; the folder
    ''' template, required, shows the folder a service has here (Services/$[ServiceId]) until it is set.
    ''' </summary>
    Public Class ServerDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxGameHostingEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGameMonitorEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisableNewServices As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelGameFilesPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxGameFilesPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelUserFilesPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUserFilesPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFolderTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFolderTemplate As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorTemplate As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxEnableSharing As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelShareMethod As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListShareMethod As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRShareMethod As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFileSource As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ServersFileSource As Global.Web.Base.ServerSelection
        Protected WithEvents TRShareSource As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxKeepLocalCopyOfFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRKeepCopy As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxEnableFastDownload As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelFastDownloadSource As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ServersFastDownload As Global.Web.Base.ServerSelection
        Protected WithEvents TRFastDownloadSource As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFastDownloadSavePath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFastDownloadSavePath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFastDownloadSavePath As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFastDownloadFolderTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFastDownloadFolderTemplate As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFastDownloadFolderTemplate As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFastDownloadUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFastDownloadUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFastDownloadUrl As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxIncludeVirtualInLoadBalancing As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelServiceLimit As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxServiceLimit As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelSlotLimit As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSlotLimit As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxSeparateVoiceServices As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelVoiceServiceLimit As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxVoiceServiceLimit As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRSeparateVoiceServices As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxSeparateVoiceSlots As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelVoiceSlotLimit As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxVoiceSlotLimit As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRSeparateVoiceSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelExtractSpeed As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxExtractSpeed As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelFileCopySpeed As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxFileCopySpeed As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelAllowedGames As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxAllowedGames As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents CheckBoxSkipSuspendedServices As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDefaultAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DefaultAffinity As Global.Web.Base.ServiceAffinity
        Protected WithEvents LabelRestartMonitorForAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRDefaultAffinity As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelGameHosting As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The fields kept with the server, by the name of the setting.</summary>
        Private Function Settings() As Dictionary(Of Control, String)
            Return Global.Web.Base.SettingsFields.Named(CheckBoxGameHostingEnabled, CheckBoxGameMonitorEnabled, CheckBoxDisableNewServices, TextBoxGameFilesPath,
                TextBoxUserFilesPath, TextBoxFolderTemplate, CheckBoxEnableSharing, DropDownListShareMethod, ServersFileSource, CheckBoxKeepLocalCopyOfFiles,
                CheckBoxEnableFastDownload, ServersFastDownload, TextBoxFastDownloadSavePath, TextBoxFastDownloadFolderTemplate, TextBoxFastDownloadUrl,
                CheckBoxIncludeVirtualInLoadBalancing, NumericTextBoxServiceLimit, NumericTextBoxSlotLimit, CheckBoxSeparateVoiceServices, NumericTextBoxVoiceServiceLimit,
                CheckBoxSeparateVoiceSlots, NumericTextBoxVoiceSlotLimit, NumericTextBoxExtractSpeed, NumericTextBoxFileCopySpeed, ListBoxAllowedGames,
                CheckBoxSkipSuspendedServices, DefaultAffinity)
        End Function

        Public Sub LoadSettings(server As Server)
            If server.Setting("FolderTemplate") Is Nothing Then Me.TextBoxFolderTemplate.Text = "Services/$[ServiceId]"
            Global.Web.Base.SettingsFields.ShowSettings(server, Settings())
        End Sub

        Public Sub SaveSettings(server As Server)
            Global.Web.Base.SettingsFields.TakeSettings(server, Settings())
        End Sub
    End Class
End Namespace
