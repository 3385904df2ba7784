Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

''' <summary>
''' Code-behind of the game form (~/Interface/GameHosting/UserControls/GameDetails.ascx). With
''' NewGameMode it creates a game (CreateGame.aspx); without it, it edits the game of ?gameid=
''' (EditGame.aspx) and can delete it or export it (for the game import dialog). Each settings tab's boxes are kept in the game's property of
''' the same name; the templates tab names, for each group of settings, a game template
''' (IsGameTemplate) whose settings (or sub-items) the game takes, copied when it is chosen. The service information tab belongs to a game
''' service's settings and is not shown for a game; with ServiceMode (ServiceSettings.aspx) the form
''' shows only that tab, for the service of ?serviceid=, and saves it to the service.
''' </summary>
Partial Public Class GameDetails
    Protected WithEvents PageViewCmdLines As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelSteamUpdateEnabled As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonSteamUpdateDisabled As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonSteamUpdateHldsUpdateTool As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonSteamUpdateSteamCmd As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelSteamGameType As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSteamGameType As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelSteamStoreId As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxSteamStoreId As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelSteamExtraOptions As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSteamExtraOptions As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelSteamAccount As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSteamAccount As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelSteamPassword As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSteamPassword As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents CheckBoxSteamValidate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxSteamUpdateAfterCreate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxSteamUpdateAsServiceUser As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents PageViewSteamSettings As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckBoxPunkbusterUpdateEnabled As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelRelativePBPath As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRelativePBPath As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelPBDownloadUrl As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxPBDownloadUrl As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents CheckBoxFastDownloadSyncOnCreate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxFastDownloadAutoSync As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxFastDownloadCompressFiles As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents TRFastDownloadCompressFiles As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelFastDownloadCompressFormat As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListFastDownloadCompressFormat As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRFastDownloadCompressFormat As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelFastDownloadDiskSpace As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxFastDownloadDiskSpace As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents PanelFastDownload As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewFastDownload As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelFilesAndDirectoriesTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListFileAndDirectoriesTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelGamePortsTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListGamePortsTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRGamePortsTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelGeneralSettingsTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListGeneralSettingsTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelCommandLinesTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListCommandLinesTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRGameCommandLineTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelSteamTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListSteamTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelPunkbusterTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TRCustomVariablesConfigFilesTemplate As HtmlTableRow
    Protected WithEvents LabelScriptsTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListScriptsTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRScriptsTemplate As HtmlTableRow
    Protected WithEvents LabelModsTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListModsTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRModsTemplate As HtmlTableRow
    Protected WithEvents LabelMapPacksTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListMapPacksTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRMapPacksTemplate As HtmlTableRow
    Protected WithEvents LabelUpdatesTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListUpdatesTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRUpdatesTemplate As HtmlTableRow
    Protected WithEvents LabelKeysTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListKeysTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRKeysTemplate As HtmlTableRow
    Protected WithEvents LabelMailTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListMailTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRMailTemplate As HtmlTableRow
    Protected WithEvents LabelBukGet As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListBukGet As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRBukGet As HtmlTableRow
    Protected WithEvents LabelGameTrackerDotCom As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListGameTrackerDotCom As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRGameTrackerDotCom As HtmlTableRow
    Protected WithEvents LabelLinksTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListLinksTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRLinksTemplate As HtmlTableRow
    Protected WithEvents PanelTemplates As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewTemplates As RadPageView
    Protected WithEvents RadMultiPageGameDetails As RadMultiPage
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents TRServicePriority As HtmlTableRow
    Protected WithEvents LabelAffinity As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents Affinity As Web.Base.ServiceAffinity
    Protected WithEvents TRServiceAffinity As HtmlTableRow
    Protected WithEvents LabelSlots As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents RadioButtonPublic As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonPrivate As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents CheckBoxBranded As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelServiceIP As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListServerIps As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelServiceGamePort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceGamePort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckGamePort As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceQueryPort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceQueryPort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckQueryPort As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceRconPort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceRConPort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckRConPort As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort1 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort1 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort1 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort2 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort2 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort2 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort3 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort3 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort3 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort4 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort4 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort4 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort5 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents CheckBoxPBUpdateAfterCreate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents PageViewPunkbusterSettings As Telerik.Web.UI.RadPageView
    Protected WithEvents FileManagerSettings1 As Web.Base.FileManagerSettings
    Protected WithEvents PageViewFileManager As Telerik.Web.UI.RadPageView
    Protected WithEvents GamePermissions1 As Web.GameHosting.GamePermissions
    Protected WithEvents PageViewFeaturePermissions As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelRunAs As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListRunAs As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelSpecificUser As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSpecificUser As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelSpecificUserPassword As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSpecificUserPassword As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents PlaceHolderRunAsSpecificUser As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PanelIdentity As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewIdentity As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckBoxControlConsoleInput As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxControlConsoleOutput As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelStopCommands As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxStopCommands As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelStopCommandsWaitSeconds As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxStopCommandsWaitSeconds As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents PageViewTextConsole As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckBoxEnableWebConsole As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelConsoleOutputSource As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonConsoleOutputLogFile As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonConsoleOutputConsole As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelConsoleOutputLogFile As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxConsoleOutputLogFile As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents TRWebConsoleOutputLogfile As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelConsoleInputSource As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonConsoleInputRCon As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonConsoleInputConsole As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents CheckBoxPrintRConResponse As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents TRWebConsolePrintRConResponse As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents PanelWebConsoleContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewWebConsole As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelInstallUserTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListInstallUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelInstallAdminTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListInstallAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelReinstallUserTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListReinstallUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelReinstallAdminTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListReinstallAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents PageViewMailTemplates As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckBoxEnableFastDownload As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelFastDownloadRoot As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFastDownloadRoot As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelFastDownloadUrl As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFastDownloadUrl As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelFastDownloadFiles As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFastDownloadFiles As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelFastDownloadExcludeFiles As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFastDownloadExcludeFiles As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents LabelShortName As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxShortName As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents RequiredFieldValidatorShortName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents LabelOperatingSystem As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownOperatingSystem As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelMinSlots As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxMinSlots As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelMaxSlots As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxMaxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelDefaultSlots As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxDefaultSlots As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents CheckBoxShowInCreateList As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxIsVoiceServer As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxIsGameTemplate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxCreateSymlink As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents TRCreateSymlink As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents CheckBoxExcludeFromLoadBalancing As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelQueryAndRcon As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelQueryProtocol As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListQueryProtocol As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelHostNameServerVariable As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxHostNameServerVariable As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelMapServerVariable As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxMapServerVariable As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelSlotsServerVariable As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSlotsServerVariable As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents PlaceHolderConfigFileParser As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents LabelPrivateServerVariable As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxPrivateServerVariable As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelPrivateServerVariableValue As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxPrivateServerVariableValue As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelExcludeRules As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxExcludeRules As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelRConProtocol As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListRconProtocol As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents CheckBoxServiceNameFromQuery As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents RecordInformation1 As Web.Base.RecordInformation
    Protected WithEvents PanelGameContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewGameInformation As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelRelativeExecutable As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRelativeExecutable As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents TRRelativeExecutable As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelRelativeWorkingDir As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRelativeWorkingDir As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents TRRelativeWorkingDir As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelRelativeSubAdminFiles As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRelativeSubAdminFiles As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelRelativeResellerFiles As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort7 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort8 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort8 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort9 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort9 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort10 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort10 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelPortIncrement As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxGamePortIncrement As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelPortExpressionVariables As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents PortExpressionVariables As Web.GameHosting.Variables
    Protected WithEvents HyperLinkInsertPortExpressions As TCAdmin.SDK.Web.UI.HyperLink
    Protected WithEvents LabelQueryPortExpression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxQueryPortExpression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelRConPortExpression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRConPortExpression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort1Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort1Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort2Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort2Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort3Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort3Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort4Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort4Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort5Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort5Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort6Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort6Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort7Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort7Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort8Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort8Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort9Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort9Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelCustomPort10Expression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxCustomPort10Expression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents NumericTextBoxServiceCustomPort5 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort5 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort6 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort6 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort6 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort7 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort7 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort7 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort8 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort8 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort8 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort9 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort9 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort9 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelServiceCustomPort10 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxServiceCustomPort10 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LinkButtonCheckCustomPort10 As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents LabelGameKey As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListGameKey As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents HyperLinkGameKey As TCAdmin.SDK.Web.UI.HyperLink
    Protected WithEvents LinkButtonChangeGameKey As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents CheckBoxOverrideCommandLine As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelOverrideCommandLine As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxOverrideCommandLine As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LinkButtonPreviewCommandLine As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents CheckBoxEnableGameSwitching As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelGameSwitchingAllowedGames As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents ListBoxGameSwitchingAllowedGames As TCAdmin.SDK.Web.UI.ListBox
    Protected WithEvents PlaceHolderGameSwitchingAllowedGames As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PlaceHolderTemp As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents DropDownListPunkbusterTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelFileManager As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListFileManagerTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelTextConsole As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListTextConsoleTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRTextConsoleTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelWebConsole As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListWebConsoleTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRWebConsoleTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelFeaturePermissionsTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListFeaturePermissionsTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelIdentityTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListIdentityTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRIdentityTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelFastDownloadTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListFastDownloadTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRFastDownloadTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelFileSystemPermissionsTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListFileSystemPermissionsTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRFileSystemPermissionsTemplate As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelQueryMonitoring As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListQueryMonitoring As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents TRQueryMonitoring As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelCustomVariablesConfigFilesTemplate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListCustomVariablesConfigFilesTemplate As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents RecordInformation2 As Web.Base.RecordInformation
    Protected WithEvents PanelServiceContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewServiceInformation As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelGameId As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelGameIdDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelV1GameId As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxV1GameId As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelGameName As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents TextBoxRelativeResellerFiles As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelRelativeUserFiles As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRelativeUserFiles As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelFilesFolderName As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFilesFolderName As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents TRFilesFolderName As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents CheckBoxEnableFileIntegrity As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelFileIntegrityVerifyMethod As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonIntegrityCrc32 As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonIntegrityFileSize As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents CheckBoxIntegrityVerifyAfterCreate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxIntegrityVerifyAfterReinstall As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxIntegrityVerifyAfterModMapUpdate As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents PlaceHolderFileIntegrityOptions As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents CheckBoxEnableExternalDownload As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelExternalDownloadUrl As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxExternalDownloadUrl As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelExternalDownloadSaveName As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxExternalDownloadSaveName As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelExternalDownloadExtractOption As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListExternalDownloadExtractOption As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelExternalDownloadScriptEngine As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListExternalDownloadScriptEngine As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelExternalDownloadScript As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxExternalDownloadScript As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelExternalDownloadLicense As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxExternalDownloadLicense As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents PlaceHolderExternalDownload As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PanelFilesAndDirectories As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewFilesAndDirectories As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckBoxOnlyUsePrimaryIP As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxOnlyUseDefaultPorts As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxSupportsIpv6 As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelUniquePorts As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListUniquePorts As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelGamePort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxGamePort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelQueryPort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxQueryPort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelRconPort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxRConPort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort1 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort1 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort2 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort2 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort3 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort3 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort4 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort4 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort5 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort5 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort6 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxCustomPort6 As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelCustomPort7 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelBrandedTextRegularExpression As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxBrandedTextRegularExpression As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents CheckBoxBrandedTextRegularExpressionCaseInsensitive As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelStopDelay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxStopDelay As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelScheduledTasksLimit As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxScheduledTasksLimit As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents CheckBoxForceConfigEditorCreation As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxCollapseModGroups As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents PageViewGeneralSettings As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelCmdLineVariables As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents CmdLineVariables As Web.GameHosting.Variables
    Protected WithEvents HyperLinkInsertCommandLines As TCAdmin.SDK.Web.UI.HyperLink
    Protected WithEvents LabelDefaultCmdLine As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxDefaultCmdLine As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelPrivateCmdLine As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxPrivateCmdLine As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelDefaultCustomCmdLine As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxDefaultCustomCmdLine As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelPrivateCustomCmdLine As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxPrivateCustomCmdLine As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents CheckBoxDisableCustomCmdLineParameterSelection As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelPredefCmdLines As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents GridCmdLines As Web.Base.Grid
    Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
    Protected WithEvents TabServiceInfo As Telerik.Web.UI.RadTab
    Protected WithEvents TabGameInfo As Telerik.Web.UI.RadTab
    Protected WithEvents TabGamePorts As Telerik.Web.UI.RadTab
    Protected WithEvents TabFilesAndDirectories As Telerik.Web.UI.RadTab
    Protected WithEvents TabGeneralSettings As Telerik.Web.UI.RadTab
    Protected WithEvents TabCmdLines As Telerik.Web.UI.RadTab
    Protected WithEvents TabSteamSettings As Telerik.Web.UI.RadTab
    Protected WithEvents TabPunkbusterSettings As Telerik.Web.UI.RadTab
    Protected WithEvents TabFileManager As Telerik.Web.UI.RadTab
    Protected WithEvents TabTextConsole As Telerik.Web.UI.RadTab
    Protected WithEvents TabWebConsole As Telerik.Web.UI.RadTab
    Protected WithEvents TabFeaturePermissions As Telerik.Web.UI.RadTab
    Protected WithEvents TabIdentity As Telerik.Web.UI.RadTab
    Protected WithEvents TabMailTemplates As Telerik.Web.UI.RadTab
    Protected WithEvents TabFastDownload As Telerik.Web.UI.RadTab
    Protected WithEvents TabTemplates As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripGameDetails As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
    Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents Servers1 As Web.Base.ServerSelection
    Protected WithEvents LabelOwner As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents Users1 As Web.Base.Users2
    Protected WithEvents TRServiceOwner As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelExecutable As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxExecutable As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelWorkingDir As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxWorkingDir As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelRootDir As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxRootDir As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelStartup As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListStartup As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelPriority As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListPriority As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents PageViewGamePorts As Telerik.Web.UI.RadPageView
    Protected WithEvents CheckBoxAlwaysStartCPU0 As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxEnableInteractDesktop As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxEnableConfigFilesIcon As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxEnableLogViewer As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelLogExtensions As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxLogExtensions As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelBrandedText As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxBrandedText As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents CheckBoxSpaceBrandedText As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents CheckBoxBrandedTextAtEnd As TCAdmin.SDK.Web.UI.CheckBox

    ''' <summary>Set by the create page (before Load): the form makes a new game.</summary>
    Public Property NewGameMode As Boolean

    ''' <summary>Set by the service settings page: the form holds the settings of the service of ?serviceid=.</summary>
    Public Property ServiceMode As Boolean

    Private _service As Service

    Private _game As Game

    ''' <summary>The boxes of the form and the game's property each one keeps.</summary>
    Private ReadOnly Property Settings As Dictionary(Of Control, String)
        Get
            Return New Dictionary(Of Control, String) From {
                {Me.TextBoxName, "Name"}, {Me.TextBoxShortName, "ShortName"}, {Me.TextBoxV1GameId, "V1GameId"},
                {Me.DropDownOperatingSystem, "OperatingSystem"}, {Me.NumericTextBoxMinSlots, "MinSlots"}, {Me.NumericTextBoxMaxSlots, "MaxSlots"},
                {Me.NumericTextBoxDefaultSlots, "DefaultSlots"}, {Me.CheckBoxShowInCreateList, "ShowInCreateList"}, {Me.CheckBoxIsVoiceServer, "IsVoiceServer"},
                {Me.CheckBoxIsGameTemplate, "IsGameTemplate"}, {Me.CheckBoxCreateSymlink, "CreateSymlink"}, {Me.CheckBoxExcludeFromLoadBalancing, "ExcludeFromLoadBalancing"},
                {Me.DropDownListQueryProtocol, "QueryProtocol"}, {Me.TextBoxHostNameServerVariable, "HostNameServerVariable"}, {Me.TextBoxMapServerVariable, "MapServerVariable"},
                {Me.TextBoxSlotsServerVariable, "SlotsServerVariable"}, {Me.TextBoxPrivateServerVariable, "PrivateServerVariable"}, {Me.TextBoxPrivateServerVariableValue, "PrivateServerVariableValue"},
                {Me.TextBoxExcludeRules, "ExcludeRules"}, {Me.DropDownListRconProtocol, "RConProtocol"}, {Me.CheckBoxServiceNameFromQuery, "ServiceNameFromQuery"},
                {Me.CheckBoxOnlyUsePrimaryIP, "OnlyUsePrimaryIP"}, {Me.CheckBoxOnlyUseDefaultPorts, "OnlyUseDefaultPorts"}, {Me.CheckBoxSupportsIpv6, "SupportsIpv6"},
                {Me.DropDownListUniquePorts, "UniquePorts"}, {Me.NumericTextBoxGamePort, "GamePort"}, {Me.NumericTextBoxQueryPort, "QueryPort"},
                {Me.NumericTextBoxRConPort, "RConPort"}, {Me.NumericTextBoxCustomPort1, "CustomPort1"}, {Me.NumericTextBoxCustomPort2, "CustomPort2"},
                {Me.NumericTextBoxCustomPort3, "CustomPort3"}, {Me.NumericTextBoxCustomPort4, "CustomPort4"}, {Me.NumericTextBoxCustomPort5, "CustomPort5"},
                {Me.NumericTextBoxCustomPort6, "CustomPort6"}, {Me.NumericTextBoxCustomPort7, "CustomPort7"}, {Me.NumericTextBoxCustomPort8, "CustomPort8"},
                {Me.NumericTextBoxCustomPort9, "CustomPort9"}, {Me.NumericTextBoxCustomPort10, "CustomPort10"}, {Me.NumericTextBoxGamePortIncrement, "GamePortIncrement"},
                {Me.TextBoxQueryPortExpression, "QueryPortExpression"}, {Me.TextBoxRConPortExpression, "RConPortExpression"}, {Me.TextBoxCustomPort1Expression, "CustomPort1Expression"},
                {Me.TextBoxCustomPort2Expression, "CustomPort2Expression"}, {Me.TextBoxCustomPort3Expression, "CustomPort3Expression"}, {Me.TextBoxCustomPort4Expression, "CustomPort4Expression"},
                {Me.TextBoxCustomPort5Expression, "CustomPort5Expression"}, {Me.TextBoxCustomPort6Expression, "CustomPort6Expression"}, {Me.TextBoxCustomPort7Expression, "CustomPort7Expression"},
                {Me.TextBoxCustomPort8Expression, "CustomPort8Expression"}, {Me.TextBoxCustomPort9Expression, "CustomPort9Expression"}, {Me.TextBoxCustomPort10Expression, "CustomPort10Expression"},
                {Me.TextBoxRelativeExecutable, "RelativeExecutable"}, {Me.TextBoxRelativeWorkingDir, "RelativeWorkingDir"}, {Me.TextBoxRelativeSubAdminFiles, "RelativeSubAdminFiles"},
                {Me.TextBoxRelativeResellerFiles, "RelativeResellerFiles"}, {Me.TextBoxRelativeUserFiles, "RelativeUserFiles"}, {Me.TextBoxFilesFolderName, "FilesFolderName"},
                {Me.CheckBoxEnableFileIntegrity, "EnableFileIntegrity"}, {Me.CheckBoxIntegrityVerifyAfterCreate, "IntegrityVerifyAfterCreate"}, {Me.CheckBoxIntegrityVerifyAfterReinstall, "IntegrityVerifyAfterReinstall"},
                {Me.CheckBoxIntegrityVerifyAfterModMapUpdate, "IntegrityVerifyAfterModMapUpdate"}, {Me.CheckBoxEnableExternalDownload, "EnableExternalDownload"}, {Me.TextBoxExternalDownloadUrl, "ExternalDownloadUrl"},
                {Me.TextBoxExternalDownloadSaveName, "ExternalDownloadSaveName"}, {Me.DropDownListExternalDownloadExtractOption, "ExternalDownloadExtractOption"}, {Me.DropDownListExternalDownloadScriptEngine, "ExternalDownloadScriptEngine"},
                {Me.TextBoxExternalDownloadScript, "ExternalDownloadScript"}, {Me.TextBoxExternalDownloadLicense, "ExternalDownloadLicense"}, {Me.CheckBoxAlwaysStartCPU0, "AlwaysStartCPU0"},
                {Me.CheckBoxEnableInteractDesktop, "EnableInteractDesktop"}, {Me.CheckBoxEnableConfigFilesIcon, "EnableConfigFilesIcon"}, {Me.CheckBoxEnableLogViewer, "EnableLogViewer"},
                {Me.TextBoxLogExtensions, "LogExtensions"}, {Me.TextBoxBrandedText, "BrandedText"}, {Me.CheckBoxSpaceBrandedText, "SpaceBrandedText"},
                {Me.CheckBoxBrandedTextAtEnd, "BrandedTextAtEnd"}, {Me.TextBoxBrandedTextRegularExpression, "BrandedTextRegularExpression"}, {Me.CheckBoxBrandedTextRegularExpressionCaseInsensitive, "BrandedTextRegularExpressionCaseInsensitive"},
                {Me.NumericTextBoxStopDelay, "StopDelay"}, {Me.NumericTextBoxScheduledTasksLimit, "ScheduledTasksLimit"}, {Me.CheckBoxForceConfigEditorCreation, "ForceConfigEditorCreation"},
                {Me.CheckBoxCollapseModGroups, "CollapseModGroups"}, {Me.TextBoxDefaultCmdLine, "DefaultCommandLine"}, {Me.TextBoxPrivateCmdLine, "PrivateCommandLine"},
                {Me.TextBoxDefaultCustomCmdLine, "DefaultCustomCommandLine"}, {Me.TextBoxPrivateCustomCmdLine, "PrivateCustomCommandLine"}, {Me.CheckBoxDisableCustomCmdLineParameterSelection, "DisableCustomCommandLineParameterSelection"},
                {Me.TextBoxSteamGameType, "SteamGameType"}, {Me.NumericTextBoxSteamStoreId, "SteamStoreId"}, {Me.TextBoxSteamExtraOptions, "SteamExtraOptions"},
                {Me.TextBoxSteamAccount, "SteamAccount"}, {Me.TextBoxSteamPassword, "SteamPassword"}, {Me.CheckBoxSteamValidate, "SteamValidate"},
                {Me.CheckBoxSteamUpdateAfterCreate, "SteamUpdateAfterCreate"}, {Me.CheckBoxSteamUpdateAsServiceUser, "SteamUpdateAsServiceUser"}, {Me.CheckBoxPunkbusterUpdateEnabled, "PunkbusterUpdateEnabled"},
                {Me.TextBoxRelativePBPath, "RelativePunkbusterPath"}, {Me.TextBoxPBDownloadUrl, "PunkbusterDownloadUrl"}, {Me.CheckBoxPBUpdateAfterCreate, "PunkbusterUpdateAfterCreate"},
                {Me.DropDownListRunAs, "RunAs"}, {Me.TextBoxSpecificUser, "SpecificUser"}, {Me.TextBoxSpecificUserPassword, "SpecificUserPassword"},
                {Me.CheckBoxControlConsoleInput, "ControlConsoleInput"}, {Me.CheckBoxControlConsoleOutput, "ControlConsoleOutput"}, {Me.TextBoxStopCommands, "StopCommands"},
                {Me.NumericTextBoxStopCommandsWaitSeconds, "StopCommandsWaitSeconds"}, {Me.CheckBoxEnableWebConsole, "EnableWebConsole"}, {Me.TextBoxConsoleOutputLogFile, "WebConsoleOutputLogFile"},
                {Me.CheckBoxPrintRConResponse, "WebConsolePrintRConResponse"}, {Me.DropDownListInstallUserTemplate, "InstallUserMailTemplate"}, {Me.DropDownListInstallAdminTemplate, "InstallAdminMailTemplate"},
                {Me.DropDownListReinstallUserTemplate, "ReinstallUserMailTemplate"}, {Me.DropDownListReinstallAdminTemplate, "ReinstallAdminMailTemplate"}, {Me.CheckBoxEnableFastDownload, "EnableFastDownload"},
                {Me.TextBoxFastDownloadRoot, "FastDownloadRoot"}, {Me.TextBoxFastDownloadUrl, "FastDownloadUrl"}, {Me.TextBoxFastDownloadFiles, "FastDownloadFiles"},
                {Me.TextBoxFastDownloadExcludeFiles, "FastDownloadExcludeFiles"}, {Me.CheckBoxFastDownloadSyncOnCreate, "FastDownloadSyncOnCreate"}, {Me.CheckBoxFastDownloadAutoSync, "FastDownloadAutoSync"},
                {Me.CheckBoxFastDownloadCompressFiles, "FastDownloadCompressFiles"}, {Me.DropDownListFastDownloadCompressFormat, "FastDownloadCompressFormat"}, {Me.NumericTextBoxFastDownloadDiskSpace, "FastDownloadDiskSpace"}}
        End Get
    End Property

    ''' <summary>The radio button groups: the game's property and the buttons, each keeping the value after the group's prefix.</summary>
    Private ReadOnly Property RadioGroups As Dictionary(Of String, RadioButton())
        Get
            Return New Dictionary(Of String, RadioButton()) From {
                {"SteamUpdateType", {Me.RadioButtonSteamUpdateDisabled, Me.RadioButtonSteamUpdateHldsUpdateTool, Me.RadioButtonSteamUpdateSteamCmd}},
                {"WebConsoleOutputSource", {Me.RadioButtonConsoleOutputLogFile, Me.RadioButtonConsoleOutputConsole}},
                {"WebConsoleInputSource", {Me.RadioButtonConsoleInputRCon, Me.RadioButtonConsoleInputConsole}},
                {"FileIntegrityVerifyMethod", {Me.RadioButtonIntegrityCrc32, Me.RadioButtonIntegrityFileSize}}}
        End Get
    End Property

    ''' <summary>The lists of the templates tab.</summary>
    Private ReadOnly Property TemplateLists As DropDownList()
        Get
            Return {Me.DropDownListFileAndDirectoriesTemplate, Me.DropDownListGamePortsTemplate, Me.DropDownListGeneralSettingsTemplate,
                Me.DropDownListCommandLinesTemplate, Me.DropDownListSteamTemplate, Me.DropDownListPunkbusterTemplate, Me.DropDownListFileManagerTemplate,
                Me.DropDownListTextConsoleTemplate, Me.DropDownListWebConsoleTemplate, Me.DropDownListFeaturePermissionsTemplate, Me.DropDownListIdentityTemplate,
                Me.DropDownListFastDownloadTemplate, Me.DropDownListFileSystemPermissionsTemplate, Me.DropDownListQueryMonitoring,
                Me.DropDownListCustomVariablesConfigFilesTemplate, Me.DropDownListScriptsTemplate, Me.DropDownListModsTemplate, Me.DropDownListMapPacksTemplate,
                Me.DropDownListUpdatesTemplate, Me.DropDownListKeysTemplate, Me.DropDownListMailTemplate, Me.DropDownListBukGet,
                Me.DropDownListGameTrackerDotCom, Me.DropDownListLinksTemplate}
        End Get
    End Property

    ''' <summary>Fills the lists (on every request, before the posted values load) and sets the predefined command lines' grid on the game's (edited in its edit form, EditPredefCmdLine).</summary>
    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Dim gameId As Integer = CInt(Val(Me.Request.QueryString("gameid")))
        Me.GridCmdLines.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        Me.GridCmdLines.DataSourceClass = GetType(PredefinedCommandLine).FullName
        Me.GridCmdLines.Filter = Function(o) DirectCast(o, PredefinedCommandLine).GameId = gameId
        Me.GridCmdLines.Grid.MasterTableView.EditFormSettings.UserControlName = "~/Interface/GameHosting/UserControls/EditPredefCmdLine.ascx"
        Me.GridCmdLines.CanAddNew = gameId > 0
        For Each list As DropDownList In {Me.DropDownListQueryProtocol, Me.DropDownListRconProtocol}
            list.Items.Add(New ListItem(String.Empty, String.Empty))
            For Each protocol As String In TCAdmin.GameHosting.SDK.GameQuery.Protocols
                list.Items.Add(protocol)
            Next
        Next
        For Each engine As String In GameScriptDetails.ScriptEngines
            Me.DropDownListExternalDownloadScriptEngine.Items.Add(engine)
        Next
        Dim mailTemplates As List(Of CustomMailTemplate) = ObjectBase.GetList(Of CustomMailTemplate)()
        For Each list As DropDownList In {Me.DropDownListInstallUserTemplate, Me.DropDownListInstallAdminTemplate, Me.DropDownListReinstallUserTemplate, Me.DropDownListReinstallAdminTemplate}
            list.Items.Add(New ListItem(String.Empty, String.Empty))
            list.DataSource = mailTemplates
            list.AppendDataBoundItems = True
            list.DataBind()
        Next
        Dim templates As List(Of Game) = ObjectBase.GetList(Of Game)().FindAll(Function(g) g.IsGameTemplate)
        For Each list As DropDownList In Me.TemplateLists
            list.Items.Add(New ListItem(String.Empty, String.Empty))
            For Each template As Game In templates
                list.Items.Add(New ListItem(template.Name, template.Id.ToString()))
            Next
        Next
    End Sub

    ''' <summary>Finds the game (the page sets NewGameMode before this) and shows it.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If Me.ServiceMode Then
            LoadService()
            Return
        End If
        If Not Me.NewGameMode Then _game = Game.GetSelectedGame()
        If Not Me.NewGameMode AndAlso _game Is Nothing Then
            Me.PanelContainer.Visible = False
            Return
        End If
        Me.TabServiceInfo.Visible = False
        Me.PageViewServiceInformation.Visible = False
        Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewGameMode
        If Not Me.NewGameMode Then Me.TabToolBar1.AddButton("Export", "export", "TabToolBarExportButton")
        If Me.IsPostBack Then Return

        Dim record As Game = If(_game, New Game With {.ShowInCreateList = True, .MinSlots = 1, .MaxSlots = 32, .DefaultSlots = 16, .OperatingSystem = 1})
        Me.LabelGameIdDisplay.Text = If(_game Is Nothing, String.Empty, _game.Id.ToString())
        For Each setting As KeyValuePair(Of Control, String) In Me.Settings
            Dim value As Object = CallByName(record, setting.Value, CallType.Get)
            If TypeOf setting.Key Is CheckBox Then
                DirectCast(setting.Key, CheckBox).Checked = CBool(value)
            ElseIf TypeOf setting.Key Is ListControl Then
                Dim list As ListControl = DirectCast(setting.Key, ListControl)
                If list.Items.FindByValue(CStr(value)) IsNot Nothing Then list.SelectedValue = CStr(value)
            Else
                DirectCast(setting.Key, ITextControl).Text = If(TypeOf value Is Integer AndAlso CInt(value) = 0, String.Empty, CStr(value))
            End If
        Next
        For Each group As KeyValuePair(Of String, RadioButton()) In Me.RadioGroups
            Dim value As String = CStr(CallByName(record, group.Key, CallType.Get))
            For Each button As RadioButton In group.Value
                button.Checked = RadioValue(button) = value OrElse (String.IsNullOrEmpty(value) AndAlso button Is group.Value(0))
            Next
        Next
        Me.FileManagerSettings1.Settings = record.FileManagerSettings
        Me.GamePermissions1.Permissions = record.FeaturePermissions
        Dim templates As System.Collections.Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(If(record.Templates, String.Empty))
        For Each list As DropDownList In Me.TemplateLists
            If list.Items.FindByValue(If(templates(list.ID), String.Empty)) IsNot Nothing Then list.SelectedValue = templates(list.ID)
        Next
        Me.RecordInformation1.LoadRecordInformation(record)
    End Sub

    ''' <summary>The value a radio button keeps: its ID after the longest prefix it shares with its group's property.</summary>
    Private Function RadioValue(button As RadioButton) As String
        For Each group As KeyValuePair(Of String, RadioButton()) In Me.RadioGroups
            If Array.IndexOf(group.Value, button) < 0 Then Continue For
            Dim length As Integer = 0
            Do While group.Value.All(Function(b) b.ID.Length > length AndAlso b.ID(length) = group.Value(0).ID(length))
                length += 1
            Loop
            Return button.ID.Substring(length)
        Next
        Return Nothing
    End Function

    ''' <summary>The external download's fields show while it is enabled; the file integrity verifier's check box shows, and its options while it is ticked.</summary>
    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        Me.PlaceHolderExternalDownload.Visible = Me.CheckBoxEnableExternalDownload.Checked
        Me.PlaceHolderFileIntegrityOptions.Visible = True
        For Each item As Control In {Me.LabelFileIntegrityVerifyMethod, Me.RadioButtonIntegrityCrc32, Me.RadioButtonIntegrityFileSize,
                Me.CheckBoxIntegrityVerifyAfterCreate, Me.CheckBoxIntegrityVerifyAfterReinstall, Me.CheckBoxIntegrityVerifyAfterModMapUpdate}
            item.Visible = Me.CheckBoxEnableFileIntegrity.Checked
        Next
    End Sub

    Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
        If Me.ServiceMode Then
            If _service IsNot Nothing AndAlso e.Item.Value = "save" Then SaveService()
            Return
        End If
        If Not Me.NewGameMode AndAlso _game Is Nothing Then Return
        Select Case e.Item.Value
            Case "save"
                Save()
            Case "delete"
                _game.Delete()
                Me.Response.Redirect("~/Interface/GameHosting/Games.aspx", True)
            Case "cancel"
                Me.Response.Redirect("~/Interface/GameHosting/Games.aspx", True)
            Case "export"
                ' The game's settings as a file that the game import dialog reads.
                Me.Response.Clear()
                Me.Response.ContentType = "text/xml"
                Me.Response.AddHeader("Content-Disposition", "attachment; filename=" & _game.ShortName & ".xml")
                Me.Response.Write(_game.Export())
                Me.Response.End()
        End Select
    End Sub

    Private Sub Save()
        Me.Page.Validate("GameSettings")
        If Not Me.Page.IsValid Then Return
        Dim record As Game = If(_game, New Game())
        For Each setting As KeyValuePair(Of Control, String) In Me.Settings
            Dim value As Object
            If TypeOf setting.Key Is CheckBox Then
                value = DirectCast(setting.Key, CheckBox).Checked
            ElseIf TypeOf setting.Key Is ListControl Then
                value = DirectCast(setting.Key, ListControl).SelectedValue
            Else
                value = DirectCast(setting.Key, ITextControl).Text.Trim()
            End If
            Dim target As Reflection.PropertyInfo = GetType(Game).GetProperty(setting.Value)
            If target.PropertyType Is GetType(Integer) OrElse target.PropertyType.IsEnum Then
                Dim number As Integer
                Integer.TryParse(CStr(value), number)
                value = If(target.PropertyType.IsEnum, [Enum].ToObject(target.PropertyType, number), number)
            End If
            target.SetValue(record, value)
        Next
        For Each group As KeyValuePair(Of String, RadioButton()) In Me.RadioGroups
            Dim chosen As RadioButton = group.Value.FirstOrDefault(Function(b) b.Checked)
            CallByName(record, group.Key, CallType.Set, If(chosen Is Nothing, String.Empty, RadioValue(chosen)))
        Next
        record.FileManagerSettings = Me.FileManagerSettings1.Settings
        record.FeaturePermissions = Me.GamePermissions1.Permissions
        Dim previous As System.Collections.Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(If(record.Templates, String.Empty))
        Dim templates As System.Collections.Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(String.Empty)
        Dim taken As New List(Of KeyValuePair(Of DropDownList, Game))
        For Each list As DropDownList In Me.TemplateLists
            If list.SelectedValue = String.Empty Then Continue For
            templates(list.ID) = list.SelectedValue
            Dim template As Game = ObjectBase.GetById(Of Game)(CInt(list.SelectedValue))
            If list.SelectedValue <> previous(list.ID) AndAlso template IsNot Nothing Then taken.Add(New KeyValuePair(Of DropDownList, Game)(list, template))
        Next
        record.Templates = templates.ToString()
        For Each pair As KeyValuePair(Of DropDownList, Game) In taken
            CopyTemplateSettings(pair.Key, pair.Value, record)
        Next
        Me.RecordInformation1.SaveRecordInformation(record)
        record.Save()
        For Each pair As KeyValuePair(Of DropDownList, Game) In taken
            CopyTemplateItems(pair.Key, pair.Value, record)
        Next
        If Me.NewGameMode Then Me.Response.Redirect("~/Interface/GameHosting/EditGame.aspx?gameid=" & record.Id, True)
        Me.TabToolBar1.ShowInformation("The game has been saved.")
    End Sub

    ''' <summary>The settings tab (or the settings named) each list of the templates tab takes from its template game.</summary>
    Private ReadOnly Property TemplateSettings As Dictionary(Of DropDownList, Object)
        Get
            Return New Dictionary(Of DropDownList, Object) From {
                {Me.DropDownListFileAndDirectoriesTemplate, Me.PageViewFilesAndDirectories}, {Me.DropDownListGamePortsTemplate, Me.PageViewGamePorts},
                {Me.DropDownListGeneralSettingsTemplate, Me.PageViewGeneralSettings}, {Me.DropDownListCommandLinesTemplate, Me.PageViewCmdLines},
                {Me.DropDownListSteamTemplate, Me.PageViewSteamSettings}, {Me.DropDownListPunkbusterTemplate, Me.PageViewPunkbusterSettings},
                {Me.DropDownListFileManagerTemplate, Me.PageViewFileManager}, {Me.DropDownListTextConsoleTemplate, Me.PageViewTextConsole},
                {Me.DropDownListWebConsoleTemplate, Me.PageViewWebConsole}, {Me.DropDownListFeaturePermissionsTemplate, Me.PageViewFeaturePermissions},
                {Me.DropDownListIdentityTemplate, Me.PageViewIdentity}, {Me.DropDownListFastDownloadTemplate, Me.PageViewFastDownload},
                {Me.DropDownListQueryMonitoring, {"QueryInterval", "QueryIntervalRetry", "QueryMaxRestarts", "AdditionalSlotsAllowed", "StatsCollectionInterval",
                    "DetailedStatsMaxDays", "HistoricalStatsMaxDays", "EnableQueryFailureDetection", "EnableSlotDetection", "EnablePrivateDetection",
                    "EnableBrandDetection", "EnableRuleDetection", "EnableLiveStats", "EnableStats", "QueryFailureActions", "MaxQueryFailuresActions",
                    "SlotDetectionActions", "PrivateDetectionActions", "BrandDetectionActions", "QueryFailureUserTemplate", "QueryFailureAdminTemplate",
                    "MaxQueryFailuresUserTemplate"}},
                {Me.DropDownListBukGet, GetType(Game).GetProperties().Select(Function(p) p.Name).Where(Function(n) n.StartsWith("BukGet")).ToArray()},
                {Me.DropDownListGameTrackerDotCom, GetType(Game).GetProperties().Select(Function(p) p.Name).Where(Function(n) n.StartsWith("GameTracker")).ToArray()}}
        End Get
    End Property

    ''' <summary>The game's sub-items each list of the templates tab copies from its template game.</summary>
    Private ReadOnly Property TemplateItems As Dictionary(Of DropDownList, Type())
        Get
            Return New Dictionary(Of DropDownList, Type()) From {
                {Me.DropDownListCustomVariablesConfigFilesTemplate, {GetType(CustomVariable), GetType(GameConfigFile)}}, {Me.DropDownListScriptsTemplate, {GetType(GameScript)}},
                {Me.DropDownListModsTemplate, {GetType(GameMod)}}, {Me.DropDownListMapPacksTemplate, {GetType(GameMapPack)}}, {Me.DropDownListUpdatesTemplate, {GetType(GameUpdate)}},
                {Me.DropDownListKeysTemplate, {GetType(GameKey)}}, {Me.DropDownListMailTemplate, {GetType(GameMailTemplate)}}, {Me.DropDownListLinksTemplate, {GetType(GameLink)}},
                {Me.DropDownListFileSystemPermissionsTemplate, {GetType(GameFileSystem)}}}
        End Get
    End Property

    ''' <summary>Gives the game the settings of the template game chosen in a list of the templates tab: those of its tab, or those it names.</summary>
    Private Sub CopyTemplateSettings(list As DropDownList, template As Game, record As Game)
        Dim group As Object = Nothing
        If Not Me.TemplateSettings.TryGetValue(list, group) Then Return
        Dim names As IEnumerable(Of String) = TryCast(group, String())
        If names Is Nothing Then
            Dim view As Control = DirectCast(group, Control)
            Dim inView As Func(Of Control, Boolean) = Function(c)
                                                          Do While c IsNot Nothing AndAlso c IsNot view
                                                              c = c.Parent
                                                          Loop
                                                          Return c IsNot Nothing
                                                      End Function
            names = Me.Settings.Where(Function(s) inView(s.Key)).Select(Function(s) s.Value).
                Concat(Me.RadioGroups.Where(Function(g) inView(g.Value(0))).Select(Function(g) g.Key)).ToList()
            If view Is Me.PageViewFileManager Then record.FileManagerSettings = template.FileManagerSettings
            If view Is Me.PageViewFeaturePermissions Then record.FeaturePermissions = template.FeaturePermissions
        End If
        For Each name As String In names
            CallByName(record, name, CallType.Set, CallByName(template, name, CallType.Get))
        Next
    End Sub

    ''' <summary>Gives the (saved) game copies of the sub-items of the template game chosen in a list of the templates tab.</summary>
    Private Sub CopyTemplateItems(list As DropDownList, template As Game, record As Game)
        Dim types As Type() = Nothing
        If Not Me.TemplateItems.TryGetValue(list, types) Then Return
        For Each itemType As Type In types
            Dim gameId As Reflection.PropertyInfo = itemType.GetProperty("GameId")
            For Each item As ObjectBase In ObjectBase.GetList(itemType).Where(Function(i) CInt(gameId.GetValue(i)) = template.Id)
                item.Id = 0
                gameId.SetValue(item, record.Id)
                item.Save()
            Next
        Next
    End Sub

    ''' <summary>Shows only the service information tab, with the service's server, owner, game, executable and folders, startup, priority, affinity, slots, address, ports, command line and billing; the server's IPs are listed for the server chosen.</summary>
    Private Sub LoadService()
        _service = Service.GetSelectedService()
        Me.PanelContainer.Visible = _service IsNot Nothing
        If _service Is Nothing Then Return
        For Each tab As RadTab In Me.RadTabStripGameDetails.Tabs
            tab.Visible = tab Is Me.TabServiceInfo
        Next
        Me.RadTabStripGameDetails.SelectedIndex = Me.RadTabStripGameDetails.Tabs.IndexOf(Me.TabServiceInfo)
        For Each view As Control In Me.RadMultiPageGameDetails.Controls
            If TypeOf view Is RadPageView Then view.Visible = view Is Me.PageViewServiceInformation
        Next
        Me.TabToolBar1.ButtonDelete.Visible = False
        Me.Servers1.AutoPostBack = True
        Dim serverId As Integer = If(Me.IsPostBack, CInt(Val(Me.Servers1.SelectedValue)), _service.ServerId)
        If CStr(Me.ViewState("ServerIps")) <> serverId.ToString() Then
            Me.ViewState("ServerIps") = serverId.ToString()
            Dim server As Server = ObjectBase.GetById(Of Server)(serverId)
            Me.DropDownListServerIps.DataSource = If(server Is Nothing, New List(Of ServerIp)(), server.GetIps())
            Me.DropDownListServerIps.DataBind()
        End If
        If Me.IsPostBack Then Return
        Me.Servers1.SelectedValue = _service.ServerId.ToString()
        Me.Users1.SelectedValue = _service.UserId.ToString()
        Me.DropDownListGame.DataSource = ObjectBase.GetList(Of Game)().FindAll(Function(g) g.Id = _service.GameId OrElse Not (g.IsGameTemplate OrElse g.IsVoiceServer))
        Me.DropDownListGame.DataBind()
        If Me.DropDownListGame.Items.FindByValue(_service.GameId.ToString()) IsNot Nothing Then Me.DropDownListGame.SelectedValue = _service.GameId.ToString()
        If _service.Server Is Nothing Then
            Me.Servers1.Attributes("AddEmptyItem") = "true"
        Else
            Me.TextBoxExecutable.Text = _service.Executable
            Me.TextBoxWorkingDir.Text = _service.WorkingDirectory
            Me.TextBoxRootDir.Text = _service.RootDirectory
        End If
        Me.DropDownListStartup.SelectedValue = CInt(_service.Startup).ToString()
        Me.DropDownListPriority.SelectedValue = CInt(_service.Priority).ToString()
        Me.Affinity.Value = _service.Affinity
        If Me.DropDownListServerIps.Items.FindByValue(If(_service.IpAddress, String.Empty)) Is Nothing Then Me.DropDownListServerIps.Items.Insert(0, If(_service.IpAddress, String.Empty))
        Me.DropDownListServerIps.SelectedValue = If(_service.IpAddress, String.Empty)
        Me.TextBoxBillingId.Text = _service.BillingId
        Me.DropDownListBillingStatus.SelectedValue = CInt(_service.BillingStatus).ToString()
        Me.NumericTextBoxSlots.Text = _service.Slots.ToString()
        Me.RadioButtonPrivate.Checked = _service.Private
        Me.RadioButtonPublic.Checked = Not _service.Private
        Me.CheckBoxBranded.Checked = _service.Branded
        Me.NumericTextBoxServiceGamePort.Text = _service.GamePort.ToString()
        Me.NumericTextBoxServiceQueryPort.Text = _service.QueryPort.ToString()
        Me.NumericTextBoxServiceRConPort.Text = _service.RConPort.ToString()
        Me.CheckBoxOverrideCommandLine.Checked = Not String.IsNullOrEmpty(_service.CustomCommandLine)
        Me.TextBoxOverrideCommandLine.Text = _service.CustomCommandLine
        Me.RecordInformation2.LoadRecordInformation(_service)
    End Sub

    Private Sub SaveService()
        Me.Page.Validate()
        If Not Me.Page.IsValid Then Return
        Dim number As Integer
        Dim server As Server = ObjectBase.GetById(Of Server)(CInt(Val(Me.Servers1.SelectedValue)))
        If server IsNot Nothing Then _service.ServerId = server.Id
        Dim owner As User = ObjectBase.GetById(Of User)(CInt(Val(Me.Users1.SelectedValue)))
        If owner IsNot Nothing Then _service.UserId = owner.Id
        Dim game As Game = ObjectBase.GetById(Of Game)(CInt(Val(Me.DropDownListGame.SelectedValue)))
        If game IsNot Nothing Then
            _service.GameId = game.Id
            _service.GameShortName = game.ShortName
        End If
        _service.Executable = Me.TextBoxExecutable.Text.Trim()
        _service.WorkingDirectory = Me.TextBoxWorkingDir.Text.Trim()
        _service.RootDirectory = Me.TextBoxRootDir.Text.Trim()
        _service.Startup = CType(CInt(Me.DropDownListStartup.SelectedValue), TCAdmin.SDK.Resources.Objects.ServiceStartup)
        _service.Priority = CType(CInt(Me.DropDownListPriority.SelectedValue), TCAdmin.SDK.Resources.Objects.ProcessPriorityClass)
        _service.Affinity = Me.Affinity.Value
        _service.IpAddress = Me.DropDownListServerIps.SelectedValue
        _service.BillingId = Me.TextBoxBillingId.Text.Trim()
        _service.BillingStatus = CType(CInt(Me.DropDownListBillingStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.BillingStatus)
        _service.Slots = If(Integer.TryParse(Me.NumericTextBoxSlots.Text, number), number, 0)
        _service.Private = Me.RadioButtonPrivate.Checked
        _service.Branded = Me.CheckBoxBranded.Checked
        _service.GamePort = If(Integer.TryParse(Me.NumericTextBoxServiceGamePort.Text, number), number, 0)
        _service.QueryPort = If(Integer.TryParse(Me.NumericTextBoxServiceQueryPort.Text, number), number, 0)
        _service.RConPort = If(Integer.TryParse(Me.NumericTextBoxServiceRConPort.Text, number), number, 0)
        _service.CustomCommandLine = If(Me.CheckBoxOverrideCommandLine.Checked, Me.TextBoxOverrideCommandLine.Text.Trim(), String.Empty)
        Me.RecordInformation2.SaveRecordInformation(_service)
        _service.Save()
        Me.TabToolBar1.ShowInformation("The service has been saved.")
    End Sub
End Class
