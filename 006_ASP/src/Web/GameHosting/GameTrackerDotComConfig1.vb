Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's game-tracker settings (~/Interface/GameHosting/UserControls/GameTrackerDotComConfig.ascx):
    ''' the integration and submission switches, the site's game type, the banners the game's
    ''' services show and their custom code, kept with the game of ?gameid=. The site can't be had
    ''' (TCAdmin.GameHosting.SDK.GameTracker): updating its list of game types reports that.
    ''' </summary>
    Public Class GameTrackerDotComConfig1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabGeneral As Telerik.Web.UI.RadTab
        Protected WithEvents TabCustomCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMonitoringConfig As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents CheckBoxEnableIntegration As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubmitAfterCreating As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubmitAfterCreatingPrivate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnableUserSubmission As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelGameType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGames As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents ImageRestart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LinkButtonDownloadGames As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelBanners As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxDisplay560x85Banner As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisplay350x20Banner As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisplay160Banner As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisplayHtmlBanner As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents RecordInformation1 As Web.Base.RecordInformation
        Protected WithEvents PanelGeneralContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewGeneral As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelCustom560x95BannerCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TabCustom560x95BannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents TabCustom560x95BannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripCustom560x95BannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBoxCustom560x95BannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustom560x95BannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBoxCustom560x95BannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustom560x95BannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCustom560x95BannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents LabelCustom350x20BannerCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TabCustom350x20BannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents TabCustom350x20BannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripCustom350x20BannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBoxCustom350x20BannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustom350x20BannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBoxCustom350x20BannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustom350x20BannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCustom350x20BannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents LabelCustom160BannerCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TabCustom160BannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents TabCustom160BannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripCustom160BannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBoxCustom160BannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustom160BannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBoxCustom160BannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustom160BannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCustom160BannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents LabelCustomHtmlBannerCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TabCustomHtmlBannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents TabCustomHtmlBannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripCustomHtmlBannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBoxCustomHtmlBannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustomHtmlBannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBoxCustomHtmlBannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewCustomHtmlBannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCustomHtmlBannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PageViewCustomCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageMonitoringConfig As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _game As Game

        ''' <summary>Each field of the form and the game's property it shows.</summary>
        Private ReadOnly Property Settings As Dictionary(Of Control, String)
            Get
                Return New Dictionary(Of Control, String) From {
                    {Me.CheckBoxEnableIntegration, "GameTrackerEnabled"}, {Me.CheckBoxSubmitAfterCreating, "GameTrackerSubmitPublic"},
                    {Me.CheckBoxSubmitAfterCreatingPrivate, "GameTrackerSubmitPrivate"}, {Me.CheckBoxEnableUserSubmission, "GameTrackerUserSubmission"},
                    {Me.DropDownListGames, "GameTrackerGameType"}, {Me.CheckBoxDisplay560x85Banner, "GameTrackerShow560x95Banner"},
                    {Me.CheckBoxDisplay350x20Banner, "GameTrackerShow350x20Banner"}, {Me.CheckBoxDisplay160Banner, "GameTrackerShow160Banner"},
                    {Me.CheckBoxDisplayHtmlBanner, "GameTrackerShowHtmlBanner"},
                    {Me.TextBoxCustom560x95BannerHtmlCode, "GameTracker560x95BannerHtmlCode"}, {Me.TextBoxCustom560x95BannerForumCode, "GameTracker560x95BannerForumCode"},
                    {Me.TextBoxCustom350x20BannerHtmlCode, "GameTracker350x20BannerHtmlCode"}, {Me.TextBoxCustom350x20BannerForumCode, "GameTracker350x20BannerForumCode"},
                    {Me.TextBoxCustom160BannerHtmlCode, "GameTracker160BannerHtmlCode"}, {Me.TextBoxCustom160BannerForumCode, "GameTracker160BannerForumCode"},
                    {Me.TextBoxCustomHtmlBannerHtmlCode, "GameTrackerHtmlBannerHtmlCode"}, {Me.TextBoxCustomHtmlBannerForumCode, "GameTrackerHtmlBannerForumCode"}}
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _game = Game.GetSelectedGame()
            Me.PanelContainer.Visible = _game IsNot Nothing
            If _game Is Nothing OrElse Me.IsPostBack Then Return
            Me.DropDownListGames.Items.Add(New ListItem(String.Empty, String.Empty))
            For Each type As KeyValuePair(Of String, String) In TCAdmin.GameHosting.SDK.GameTracker.GetGameTypes()
                Me.DropDownListGames.Items.Add(New ListItem(type.Value, type.Key))
            Next
            ' A type chosen before stays chosen even when the site's list doesn't hold it.
            If Not String.IsNullOrEmpty(_game.GameTrackerGameType) AndAlso Me.DropDownListGames.Items.FindByValue(_game.GameTrackerGameType) Is Nothing Then
                Me.DropDownListGames.Items.Add(New ListItem(_game.GameTrackerGameType, _game.GameTrackerGameType))
            End If
            Web.Base.SettingsFields.Show(_game, Me.Settings)
            Me.RecordInformation1.LoadRecordInformation(_game)
        End Sub

        Private Sub LinkButtonDownloadGames_Click(sender As Object, e As EventArgs) Handles LinkButtonDownloadGames.Click
            Try
                TCAdmin.GameHosting.SDK.GameTracker.DownloadGameTypes()
            Catch ex As System.Net.WebException
                Me.TabToolBar1.ShowError(ex.Message)
            End Try
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _game Is Nothing OrElse e.Item.Value <> "save" Then Return
            Web.Base.SettingsFields.Take(_game, Me.Settings)
            Me.RecordInformation1.SaveRecordInformation(_game)
            _game.Save()
            Me.TabToolBar1.ShowInformation("The game-tracker settings have been saved.")
        End Sub
    End Class
End Namespace
