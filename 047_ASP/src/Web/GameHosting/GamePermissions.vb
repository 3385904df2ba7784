Imports System.Collections.Specialized
Imports System.Web

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's feature permissions (~/Interface/GameHosting/UserControls/GamePermissions.ascx):
    ''' for each feature of a game service, whether sub administrators, resellers and users may use
    ''' it and whether a reseller may override it, one check box each. Its host keeps them as one
    ''' text (Permissions, name=value pairs by check box) with the game.
    ''' </summary>
    Public Class GamePermissions
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelSteamUpdate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxSteamUpdateSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSteamUpdateResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSteamUpdateResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSteamUpdateUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelPunkbusterUpdate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxPunkbusterUpdateSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPunkbusterUpdateResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPunkbusterUpdateResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPunkbusterUpdateUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelReinstall As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxReinstallSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReinstallResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReinstallResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReinstallUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelScheduledReinstall As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxScheduledReinstallSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledReinstallResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledReinstallResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledReinstallUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelGameSwitcher As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxGameSwitcherSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGameSwitcherResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGameSwitcherResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGameSwitcherUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelScheduledGameSwitcher As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxScheduledGameSwitcherSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledGameSwitcherResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledGameSwitcherResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledGameSwitcherUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelScheduledRestart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxScheduledRestartSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelExplain As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PExplain As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents LabelPermission As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSubAdminAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelResellerAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelResellerOverride As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGeneralAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxGeneralAccessSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGeneralAccessResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGeneralAccessResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxGeneralAccessUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelStartStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxStartStopSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxStartStopResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxStartStopResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxStartStopUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCmdLineBuilderUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelUpdates As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxUpdatesSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUpdatesResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUpdatesResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUpdatesUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelModManager As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxModManagerSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxModManagerResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxModManagerResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxModManagerUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelMapPacks As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxMapPacksSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMapPacksResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMapPacksResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMapPacksUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFtpResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFtpResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFtpUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLogViewer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLogViewerSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLogViewerTextConsole As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLogViewerTextConsoleSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerTextConsoleResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerTextConsoleResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerTextConsoleUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLogViewerServiceActivity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLogViewerServiceActivitySubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerServiceActivityResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerServiceActivityResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLogViewerServiceActivityUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelWebConsole As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxWebConsoleSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxWebConsoleResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxWebConsoleResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxWebConsoleUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCmdLineChanger As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxCmdLineChangerSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCmdLineChangerResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCmdLineChangerResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCmdLineChangerUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCmdLineBuilder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxCmdLineBuilderSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCmdLineBuilderResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCmdLineBuilderResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledRestartResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledRestartResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledRestartUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelScheduledScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxScheduledScriptSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledScriptResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledScriptResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScheduledScriptUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelFastDownloadSync As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxFastDownloadSyncSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFastDownloadSyncResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFastDownloadSyncResellerOverrides As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFastDownloadSyncUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelPlayerStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxPlayerStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPlayerStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPlayerStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPlayerStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCPUStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxCPUStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCPUStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCPUStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCPUStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelMemoryStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxMemoryStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMemoryStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMemoryStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMemoryStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLivePlayerStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLivePlayerStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLivePlayerStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLivePlayerStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLivePlayerStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLiveCpuStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLiveCpuStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveCpuStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveCpuStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveCpuStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLiveMemoryStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLiveMemoryStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveMemoryStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveMemoryStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveMemoryStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLiveBandwidthStats As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLiveBandwidthStatsSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveBandwidthStatsResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveBandwidthStatsResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLiveBandwidthStatsUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelRepair As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxRepairSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRepairResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRepairResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRepairUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelBukGet As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxBukGetSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxBukGetResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxBukGetResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxBukGetUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PermissionsTable As System.Web.UI.HtmlControls.HtmlTable
        Protected WithEvents LabelConfigFiles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxConfigFilesSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxConfigFilesResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxConfigFilesResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxConfigFilesUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelRConClient As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxRConClientSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRConClientResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRConClientResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRConClientUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelFileManagerAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxFileManagerSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFileManagerResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFileManagerResellerOverride As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFileManagerUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelFtpAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxFtpSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox

        ''' <summary>Set by the sub user form (SubUserDetails), which nothing loads; kept only.</summary>
        Public Property SubUserMode As Boolean

        Public Property Permissions As String
            Get
                Dim values As NameValueCollection = HttpUtility.ParseQueryString(String.Empty)
                For Each box As TCAdmin.SDK.Web.UI.CheckBox In CheckBoxes(Me)
                    values(box.ID) = box.Checked.ToString()
                Next
                Return values.ToString()
            End Get
            Set(value As String)
                Dim values As NameValueCollection = HttpUtility.ParseQueryString(If(value, String.Empty))
                For Each box As TCAdmin.SDK.Web.UI.CheckBox In CheckBoxes(Me)
                    box.Checked = values(box.ID) = Boolean.TrueString
                Next
            End Set
        End Property

        Private Shared Iterator Function CheckBoxes(parent As System.Web.UI.Control) As IEnumerable(Of TCAdmin.SDK.Web.UI.CheckBox)
            For Each child As System.Web.UI.Control In parent.Controls
                If TypeOf child Is TCAdmin.SDK.Web.UI.CheckBox Then Yield DirectCast(child, TCAdmin.SDK.Web.UI.CheckBox)
                For Each box As TCAdmin.SDK.Web.UI.CheckBox In CheckBoxes(child)
                    Yield box
                Next
            Next
        End Function
    End Class
End Namespace
