Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's game-tracker banners (~/Interface/GameHosting/UserControls/ServiceGameTrackerBanners.ascx):
    ''' the banners that the game of the service of ?serviceid= shows, drawn from the custom code kept
    ''' with the game (its address and port put in), with that code to copy. The game-tracker site
    ''' can't be had (TCAdmin.GameHosting.SDK.GameTracker): its own banners and status are not shown.
    ''' </summary>
    Public Class ServiceGameTrackerBanners1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabBanners As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripBanners As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLink As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperlinkGameTracker As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents Literal560x95Banner As System.Web.UI.WebControls.Literal
        Protected WithEvents Tab560x95BannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents Tab560x95BannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStrip560x95BannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBox560x95BannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageView560x95BannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBox560x95BannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageView560x95BannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPage560x95BannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PlaceHolder560x95BannerInformation As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Literal350x20Banner As System.Web.UI.WebControls.Literal
        Protected WithEvents Tab350x20BannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents Tab350x20BannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStrip350x20BannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBox350x20BannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageView350x20BannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBox350x20BannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageView350x20BannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPage350x20BannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PlaceHolder350x20BannerInformation As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Literal160Banner As System.Web.UI.WebControls.Literal
        Protected WithEvents Tab160BannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents Tab160BannerForumCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStrip160BannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBox160BannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageView160BannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBox160BannerForumCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageView160BannerForumCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPage160BannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PlaceHolder160BannerInformation As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LiteralHtmlBanner As System.Web.UI.WebControls.Literal
        Protected WithEvents TabHtmlBannerHtmlCode As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripHtmlBannerCode As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TextBoxHtmlBannerHtmlCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewHtmlBannerHtmlCode As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageHtmlBannerCode As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PlaceHolderHtmlBannerInformation As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PageViewBanners As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageBanners As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Dim game As Game = If(service Is Nothing, Nothing, service.Game)
            Me.PanelContainer.Visible = game IsNot Nothing
            If game Is Nothing Then Return
            Me.TabToolBar1.Visible = False
            Me.HyperlinkGameTracker.Visible = False
            Me.LabelStatusDisplay.Text = If(game.GameTrackerEnabled, "The game-tracker site can't be reached.", "The game-tracker integration is disabled for this game.")
            Dim banners As New List(Of Tuple(Of Boolean, System.Web.UI.WebControls.Literal, TCAdmin.SDK.Web.UI.TextBox, TCAdmin.SDK.Web.UI.TextBox, String, String)) From {
                Tuple.Create(game.GameTrackerShow560x95Banner, Me.Literal560x95Banner, Me.TextBox560x95BannerHtmlCode, Me.TextBox560x95BannerForumCode, game.GameTracker560x95BannerHtmlCode, game.GameTracker560x95BannerForumCode),
                Tuple.Create(game.GameTrackerShow350x20Banner, Me.Literal350x20Banner, Me.TextBox350x20BannerHtmlCode, Me.TextBox350x20BannerForumCode, game.GameTracker350x20BannerHtmlCode, game.GameTracker350x20BannerForumCode),
                Tuple.Create(game.GameTrackerShow160Banner, Me.Literal160Banner, Me.TextBox160BannerHtmlCode, Me.TextBox160BannerForumCode, game.GameTracker160BannerHtmlCode, game.GameTracker160BannerForumCode),
                Tuple.Create(game.GameTrackerShowHtmlBanner, Me.LiteralHtmlBanner, Me.TextBoxHtmlBannerHtmlCode, CType(Nothing, TCAdmin.SDK.Web.UI.TextBox), game.GameTrackerHtmlBannerHtmlCode, CStr(Nothing))}
            For Each banner In banners
                Dim html As String = TCAdmin.GameHosting.SDK.GameTracker.BannerCode(banner.Item5, service.IpAddress, service.GamePort)
                banner.Item2.Text = html
                banner.Item3.Text = html
                If banner.Item4 IsNot Nothing Then banner.Item4.Text = TCAdmin.GameHosting.SDK.GameTracker.BannerCode(banner.Item6, service.IpAddress, service.GamePort)
                banner.Item2.Parent.Visible = game.GameTrackerEnabled AndAlso banner.Item1
            Next
        End Sub
    End Class
End Namespace
