Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's query monitoring settings (~/Interface/GameHosting/UserControls/GameQueryMonitoring.ascx):
    ''' how often the game's services are queried, the detections (query failure, slots, private,
    ''' branding, rules) with the actions they take and the mail templates they send, and the stats, kept with the game of
    ''' ?gameid=; the rules grid lists the game's rules, each edited in its edit form (RuleBuilderEditRule).
    ''' The queries themselves are the monitor's.
    ''' </summary>
    Public Class GameQueryMonitoring1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabQueryProtocol As Telerik.Web.UI.RadTab
        Protected WithEvents TabQueryDetection As Telerik.Web.UI.RadTab
        Protected WithEvents TabSlotDetection As Telerik.Web.UI.RadTab
        Protected WithEvents TabPrivateDetection As Telerik.Web.UI.RadTab
        Protected WithEvents TabBrandDetection As Telerik.Web.UI.RadTab
        Protected WithEvents TabRuleDetection As Telerik.Web.UI.RadTab
        Protected WithEvents TabStats As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMonitoringConfig As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelQueryInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxQueryInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelQueryIntervalRetry As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxQueryIntervalRetry As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents RecordInformation1 As Web.Base.RecordInformation
        Protected WithEvents PanelQueryInterval As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewQueryInterval As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableQueryFailureDetection As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelQueryFailureActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderQueryFailureActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelQueryFailureScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxQueryFailureScript As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelQueryFailureUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListQueryFailureUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelQueryFailureAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListQueryFailureAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMaxFailures As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxRestarts As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxQueryFailuresActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderMaxQueryFailuresActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelMaxQueryFailuresScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxMaxQueryFailuresScript As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelMaxQueryFailuresUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMaxQueryFailuresUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMaxQueryFailuresAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMaxQueryFailuresAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PageViewQueryFailureDetection As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableSlotDetection As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelAdditionalSlotsAllowed As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxAditionalSlotsAllowed As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelSlotActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderSlotActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelSlotDetectionScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxSlotDetectionScript As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelSlotDetectionUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSlotDetectionUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelSlotDetectionAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSlotDetectionAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PageViewSlotDetection As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnablePrivateDetection As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelPrivateActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderPrivateActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelPrivateDetectionScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxPrivateDetectionScript As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelPrivateDetectionUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPrivateDetectionUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelPrivateDetectionAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPrivateDetectionAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PageViewPrivateDetection As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableBrandDetection As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelBrandingActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderBrandingActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelBrandDetectionScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxBrandDetectionScript As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelBrandDetectionUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBrandDetectionUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelBrandDetectionAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBrandDetectionAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PageViewBrandDetection As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableRuleDetection As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents GridRules As Web.Base.Grid
        Protected WithEvents PageViewRuleDetection As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableLiveStats As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnableStats As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelStatsCollectionInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStatsCollectionInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDetailedStatsMaxDays As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxDetailedStatsMaxDays As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelHistoricalStatsMaxDays As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxHistoricalStatsMaxDays As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PageViewStats As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageMonitoringConfig As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Private _game As Game

        ''' <summary>Each field of the form and the game's property it shows.</summary>
        Private ReadOnly Property Settings As Dictionary(Of Control, String)
            Get
                Return New Dictionary(Of Control, String) From {
                    {Me.NumericTextBoxQueryInterval, "QueryInterval"}, {Me.NumericTextBoxQueryIntervalRetry, "QueryIntervalRetry"},
                    {Me.CheckBoxEnableQueryFailureDetection, "EnableQueryFailureDetection"}, {Me.DropDownListQueryFailureUserTemplate, "QueryFailureUserTemplate"},
                    {Me.DropDownListQueryFailureAdminTemplate, "QueryFailureAdminTemplate"}, {Me.NumericTextBoxMaxRestarts, "QueryMaxRestarts"},
                    {Me.DropDownListMaxQueryFailuresUserTemplate, "MaxQueryFailuresUserTemplate"}, {Me.DropDownListMaxQueryFailuresAdminTemplate, "MaxQueryFailuresAdminTemplate"},
                    {Me.CheckBoxEnableSlotDetection, "EnableSlotDetection"}, {Me.NumericTextBoxAditionalSlotsAllowed, "AdditionalSlotsAllowed"},
                    {Me.DropDownListSlotDetectionUserTemplate, "SlotDetectionUserTemplate"}, {Me.DropDownListSlotDetectionAdminTemplate, "SlotDetectionAdminTemplate"},
                    {Me.CheckBoxEnablePrivateDetection, "EnablePrivateDetection"}, {Me.DropDownListPrivateDetectionUserTemplate, "PrivateDetectionUserTemplate"},
                    {Me.DropDownListPrivateDetectionAdminTemplate, "PrivateDetectionAdminTemplate"}, {Me.CheckBoxEnableBrandDetection, "EnableBrandDetection"},
                    {Me.DropDownListBrandDetectionUserTemplate, "BrandDetectionUserTemplate"}, {Me.DropDownListBrandDetectionAdminTemplate, "BrandDetectionAdminTemplate"},
                    {Me.CheckBoxEnableRuleDetection, "EnableRuleDetection"}, {Me.CheckBoxEnableLiveStats, "EnableLiveStats"}, {Me.CheckBoxEnableStats, "EnableStats"},
                    {Me.NumericTextBoxStatsCollectionInterval, "StatsCollectionInterval"}, {Me.NumericTextBoxDetailedStatsMaxDays, "DetailedStatsMaxDays"},
                    {Me.NumericTextBoxHistoricalStatsMaxDays, "HistoricalStatsMaxDays"}, {Me.PlaceHolderQueryFailureActions, "QueryFailureActions"},
                    {Me.PlaceHolderMaxQueryFailuresActions, "MaxQueryFailuresActions"}, {Me.PlaceHolderSlotActions, "SlotDetectionActions"},
                    {Me.PlaceHolderPrivateActions, "PrivateDetectionActions"}, {Me.PlaceHolderBrandingActions, "BrandDetectionActions"}}
            End Get
        End Property

        ''' <summary>Fills the mail template lists and names the actions (on every request, before the posted values load).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            For Each actions As TCAdmin.SDK.Web.UI.PlaceHolder In Me.Settings.Keys.OfType(Of TCAdmin.SDK.Web.UI.PlaceHolder)()
                actions.FlagType = GetType(TCAdmin.GameHosting.SDK.Resources.Objects.QueryMonitoringActions).AssemblyQualifiedName
            Next
            Dim templates As List(Of CustomMailTemplate) = ObjectBase.GetList(Of CustomMailTemplate)()
            For Each list As ListControl In Me.Settings.Keys.OfType(Of ListControl)()
                list.Items.Add(New ListItem(String.Empty, String.Empty))
                For Each template As CustomMailTemplate In templates
                    list.Items.Add(New ListItem(template.Name, template.UniqueKeyValue))
                Next
            Next
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _game = Game.GetSelectedGame()
            Me.PanelContainer.Visible = _game IsNot Nothing
            If _game Is Nothing Then Return
            Dim gameId As Integer = _game.Id
            Me.GridRules.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            Me.GridRules.DataSourceClass = GetType(QueryMonitoringRule).FullName
            Me.GridRules.Filter = Function(o) DirectCast(o, QueryMonitoringRule).GameId = gameId
            Me.GridRules.Grid.MasterTableView.EditFormSettings.UserControlName = "~/Interface/GameHosting/UserControls/RuleBuilderEditRule.ascx"
            If Me.IsPostBack Then Return
            ' A game never saved here takes the defaults that the fields' help names.
            Dim isNew As Boolean = _game.QueryInterval = 0 AndAlso _game.QueryIntervalRetry = 0 AndAlso _game.StatsCollectionInterval = 0
            Web.Base.SettingsFields.Show(_game, Me.Settings)
            If isNew Then
                Me.NumericTextBoxQueryInterval.Text = "300"
                Me.NumericTextBoxQueryIntervalRetry.Text = "30"
                Me.NumericTextBoxStatsCollectionInterval.Text = "900"
                Me.NumericTextBoxDetailedStatsMaxDays.Text = "7"
                Me.NumericTextBoxHistoricalStatsMaxDays.Text = "30"
            End If
            Me.RecordInformation1.LoadRecordInformation(_game)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _game Is Nothing OrElse e.Item.Value <> "save" Then Return
            Web.Base.SettingsFields.Take(_game, Me.Settings)
            If _game.StatsCollectionInterval < _game.QueryInterval Then
                Me.TabToolBar1.ShowError("The stats collection interval must be equal or greater than the query interval.")
                Return
            End If
            Me.RecordInformation1.SaveRecordInformation(_game)
            _game.Save()
            Me.TabToolBar1.ShowInformation("The query monitoring settings have been saved.")
        End Sub
    End Class
End Namespace
