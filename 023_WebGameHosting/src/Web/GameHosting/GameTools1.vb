''' <summary>
''' Code-behind of the game tools (~/Interface/GameHosting/UserControls/GameTools.ascx): the tool
''' chosen in DropDownListTool shows its own panel, and runs now or at the time given.
''' </summary>
Public Class GameTools1
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents TabTools As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripTools As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
    Protected WithEvents LabelSchedule As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonExecuteNow As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonExecuteTime As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelExecuteTime As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DateTimeExecuteTime As Global.Web.Base.DateTimePicker
    Protected WithEvents TRExecuteTime As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelTool As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListTool As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents PlaceHolderDynamic As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessRestartServices1 As Global.Web.GameHosting.ProcessRestartServices
    Protected WithEvents PlaceHolder1 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchUpdate1 As Global.Web.GameHosting.ProcessBatchUpdate
    Protected WithEvents PlaceHolder2 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchCreate1 As Global.Web.GameHosting.ProcessBatchCreate
    Protected WithEvents PlaceHolder3 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchDelete1 As Global.Web.GameHosting.ProcessBatchDelete
    Protected WithEvents PlaceHolder5 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchSteamUpdate1 As Global.Web.GameHosting.ProcessBatchSteamUpdate
    Protected WithEvents PlaceHolder6 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessSteamGameDownloader1 As Global.Web.GameHosting.ProcessSteamGameDownloader
    Protected WithEvents PlaceHolder7 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ProcessBatchModInstall1 As Global.Web.GameHosting.ProcessBatchModInstall
    Protected WithEvents PlaceHolder8 As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PanelToolsContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewTools As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPageTools As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
End Class
