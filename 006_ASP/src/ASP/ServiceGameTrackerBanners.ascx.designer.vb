Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_servicegametrackerbanners_ascx
    Inherits Web.GameHosting.ServiceGameTrackerBanners1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceGameTrackerBanners.ascx"
        If (Not (__initialized)) Then
            __stringResource = Me.ReadStringResource
            __initialized = true
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,ASP.global_asax)
        End Get
    End Property

    '''<summary>
    '''__BuildControlTabBanners control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabBanners() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.TabBanners = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "GameTracker.com Banners"
        __ctrl.PageViewID = "PageViewBanners"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabBanners")
        __ctrl.Selected = true
        CType(__ctrl,Telerik.Web.UI.ControlItem).Visible = false
        Return __ctrl
    End Function

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab

        tab = Me.__BuildControlTabBanners()
        __ctrl.Add(tab)
    End Sub

    '''<summary>
    '''__BuildControlRadTabStripBanners control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripBanners() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Telerik.Web.UI.RadTabStrip
        __ctrl = New Telerik.Web.UI.RadTabStrip
        Me.RadTabStripBanners = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripBanners"
        __ctrl.MultiPageID = "RadMultiPageBanners"
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control2(__ctrl.Tabs)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTabToolBar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx
        __ctrl = New interface_base_usercontrols_tabtoolbar_ascx
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStatus() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As TCAdmin.SDK.Web.UI.Label
        __ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelStatus = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStatus"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Status:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelStatusDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStatusDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As TCAdmin.SDK.Web.UI.Label
        __ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelStatusDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStatusDisplay"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelLink() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As TCAdmin.SDK.Web.UI.Label
        __ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelLink = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelLink"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Url:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlHyperlinkGameTracker control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHyperlinkGameTracker() As TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As TCAdmin.SDK.Web.UI.HyperLink
        __ctrl = New TCAdmin.SDK.Web.UI.HyperLink
        Me.HyperlinkGameTracker = __ctrl
        __ctrl.SkinID = "HyperLink"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperlinkGameTracker"
        __ctrl.Target = "_blank"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLiteral560x95Banner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLiteral560x95Banner() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal
        __ctrl = New System.Web.UI.WebControls.Literal
        Me.Literal560x95Banner = __ctrl
        __ctrl.ID = "Literal560x95Banner"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTab560x95BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTab560x95BannerHtmlCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.Tab560x95BannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "560x95 Website/Blog Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "Tab560x95BannerHtmlCode")
        __ctrl.PageViewID = "PageView560x95BannerHtmlCode"
        __ctrl.Selected = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTab560x95BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTab560x95BannerForumCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.Tab560x95BannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "560x95 Forum Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "Tab560x95BannerForumCode")
        __ctrl.PageViewID = "PageView560x95BannerForumCode"
        Return __ctrl
    End Function

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab

        tab = Me.__BuildControlTab560x95BannerHtmlCode()
        __ctrl.Add(tab)
        tab = Me.__BuildControlTab560x95BannerForumCode()
        __ctrl.Add(tab)
    End Sub

    '''<summary>
    '''__BuildControlRadTabStrip560x95BannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStrip560x95BannerCode() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Telerik.Web.UI.RadTabStrip
        __ctrl = New Telerik.Web.UI.RadTabStrip
        Me.RadTabStrip560x95BannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStrip560x95BannerCode"
        __ctrl.MultiPageID = "RadMultiPage560x95BannerCode"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control3(__ctrl.Tabs)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBox560x95BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBox560x95BannerHtmlCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBox560x95BannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBox560x95BannerHtmlCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageView560x95BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageView560x95BannerHtmlCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageView560x95BannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageView560x95BannerHtmlCode"
        __ctrl.Selected = true

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlTextBox560x95BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBox560x95BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBox560x95BannerForumCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBox560x95BannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBox560x95BannerForumCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageView560x95BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageView560x95BannerForumCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageView560x95BannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageView560x95BannerForumCode"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlTextBox560x95BannerForumCode
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPage560x95BannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPage560x95BannerCode() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage
        Me.RadMultiPage560x95BannerCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPage560x95BannerCode"
        __ctrl.SelectedIndex = 0
        __ctrl.ScrollBars = CType(5, Telerik.Web.UI.MultiPageScrollBars)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        __ctrl1 = Me.__BuildControlPageView560x95BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        __ctrl1 = Me.__BuildControlPageView560x95BannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPlaceHolder560x95BannerInformation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder560x95BannerInformation() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder
        Me.PlaceHolder560x95BannerInformation = __ctrl
        __ctrl.ID = "PlaceHolder560x95BannerInformation"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __ctrl1 = Me.__BuildControlLiteral560x95Banner()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
        "                    <div class=""TCAdmin_VerticalSpacer""></div>" & vbCrLf & "                    "))

        __ctrl1 = Me.__BuildControlRadTabStrip560x95BannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl1 = Me.__BuildControlRadMultiPage560x95BannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16194, 274, true))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLiteral350x20Banner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLiteral350x20Banner() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal
        __ctrl = New System.Web.UI.WebControls.Literal
        Me.Literal350x20Banner = __ctrl
        __ctrl.ID = "Literal350x20Banner"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTab350x20BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTab350x20BannerHtmlCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.Tab350x20BannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "350x20 Website/Blog Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "Tab350x20BannerHtmlCode")
        __ctrl.PageViewID = "PageView350x20BannerHtmlCode"
        __ctrl.Selected = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTab350x20BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTab350x20BannerForumCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.Tab350x20BannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "350x20 Forum Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "Tab350x20BannerForumCode")
        __ctrl.PageViewID = "PageView350x20BannerForumCode"
        Return __ctrl
    End Function

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab

        tab = Me.__BuildControlTab350x20BannerHtmlCode()
        __ctrl.Add(tab)
        tab = Me.__BuildControlTab350x20BannerForumCode()
        __ctrl.Add(tab)
    End Sub

    '''<summary>
    '''__BuildControlRadTabStrip350x20BannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStrip350x20BannerCode() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Telerik.Web.UI.RadTabStrip
        __ctrl = New Telerik.Web.UI.RadTabStrip
        Me.RadTabStrip350x20BannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStrip350x20BannerCode"
        __ctrl.MultiPageID = "RadMultiPage350x20BannerCode"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control4(__ctrl.Tabs)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBox350x20BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBox350x20BannerHtmlCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBox350x20BannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBox350x20BannerHtmlCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageView350x20BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageView350x20BannerHtmlCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageView350x20BannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageView350x20BannerHtmlCode"
        __ctrl.Selected = true

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlTextBox350x20BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBox350x20BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBox350x20BannerForumCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBox350x20BannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBox350x20BannerForumCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageView350x20BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageView350x20BannerForumCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageView350x20BannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageView350x20BannerForumCode"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlTextBox350x20BannerForumCode
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPage350x20BannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPage350x20BannerCode() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage
        Me.RadMultiPage350x20BannerCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPage350x20BannerCode"
        __ctrl.SelectedIndex = 0
        __ctrl.ScrollBars = CType(5, Telerik.Web.UI.MultiPageScrollBars)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        __ctrl1 = Me.__BuildControlPageView350x20BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        __ctrl1 = Me.__BuildControlPageView350x20BannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPlaceHolder350x20BannerInformation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder350x20BannerInformation() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder
        Me.PlaceHolder350x20BannerInformation = __ctrl
        __ctrl.ID = "PlaceHolder350x20BannerInformation"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __ctrl1 = Me.__BuildControlLiteral350x20Banner()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
        "                    <div class=""TCAdmin_VerticalSpacer""></div>" & vbCrLf & "                    "))

        __ctrl1 = Me.__BuildControlRadTabStrip350x20BannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl1 = Me.__BuildControlRadMultiPage350x20BannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16468, 274, true))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLiteral160Banner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLiteral160Banner() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal
        __ctrl = New System.Web.UI.WebControls.Literal
        Me.Literal160Banner = __ctrl
        __ctrl.ID = "Literal160Banner"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTab160BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTab160BannerHtmlCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.Tab160BannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "160px Website/Blog Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "Tab160BannerHtmlCode")
        __ctrl.PageViewID = "PageView160BannerHtmlCode"
        __ctrl.Selected = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTab160BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTab160BannerForumCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.Tab160BannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "160px Forum Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "Tab160BannerForumCode")
        __ctrl.PageViewID = "PageView160BannerForumCode"
        Return __ctrl
    End Function

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab

        tab = Me.__BuildControlTab160BannerHtmlCode()
        __ctrl.Add(tab)
        tab = Me.__BuildControlTab160BannerForumCode()
        __ctrl.Add(tab)
    End Sub

    '''<summary>
    '''__BuildControlRadTabStrip160BannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStrip160BannerCode() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Telerik.Web.UI.RadTabStrip
        __ctrl = New Telerik.Web.UI.RadTabStrip
        Me.RadTabStrip160BannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStrip160BannerCode"
        __ctrl.MultiPageID = "RadMultiPage160BannerCode"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control5(__ctrl.Tabs)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBox160BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBox160BannerHtmlCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBox160BannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBox160BannerHtmlCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageView160BannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageView160BannerHtmlCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageView160BannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageView160BannerHtmlCode"
        __ctrl.Selected = true

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        __ctrl1 = Me.__BuildControlTextBox160BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBox160BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBox160BannerForumCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBox160BannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBox160BannerForumCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageView160BannerForumCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageView160BannerForumCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageView160BannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageView160BannerForumCode"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        __ctrl1 = Me.__BuildControlTextBox160BannerForumCode
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPage160BannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPage160BannerCode() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage
        Me.RadMultiPage160BannerCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPage160BannerCode"
        __ctrl.SelectedIndex = 0
        __ctrl.ScrollBars = CType(5, Telerik.Web.UI.MultiPageScrollBars)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlPageView160BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlPageView160BannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPlaceHolder160BannerInformation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder160BannerInformation() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder
        Me.PlaceHolder160BannerInformation = __ctrl
        __ctrl.ID = "PlaceHolder160BannerInformation"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float:left;"">"))

        __ctrl1 = Me.__BuildControlLiteral160Banner()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & _
        "                    <div style=""float:left;padding-left:10px;"">" & vbCrLf & "                        "))

        __ctrl1 = Me.__BuildControlRadTabStrip160BannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl1 = Me.__BuildControlRadMultiPage160BannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16742, 322, true))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLiteralHtmlBanner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLiteralHtmlBanner() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal
        __ctrl = New System.Web.UI.WebControls.Literal
        Me.LiteralHtmlBanner = __ctrl
        __ctrl.ID = "LiteralHtmlBanner"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTabHtmlBannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabHtmlBannerHtmlCode() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab
        Me.TabHtmlBannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Website/Blog Code"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabHtmlBannerHtmlCode")
        __ctrl.PageViewID = "PageViewHtmlBannerHtmlCode"
        __ctrl.Selected = true
        Return __ctrl
    End Function

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab

        tab = Me.__BuildControlTabHtmlBannerHtmlCode()
        __ctrl.Add(tab)
    End Sub

    '''<summary>
    '''__BuildControlRadTabStripHtmlBannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripHtmlBannerCode() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Telerik.Web.UI.RadTabStrip
        __ctrl = New Telerik.Web.UI.RadTabStrip
        Me.RadTabStripHtmlBannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripHtmlBannerCode"
        __ctrl.MultiPageID = "RadMultiPageHtmlBannerCode"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control6(__ctrl.Tabs)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTextBoxHtmlBannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxHtmlBannerHtmlCode() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxHtmlBannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxHtmlBannerHtmlCode"
        __ctrl.ReadOnly = true
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New System.Web.UI.WebControls.Unit(560.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageViewHtmlBannerHtmlCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewHtmlBannerHtmlCode() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageViewHtmlBannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewHtmlBannerHtmlCode"
        __ctrl.Selected = true

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        __ctrl1 = Me.__BuildControlTextBoxHtmlBannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPageHtmlBannerCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageHtmlBannerCode() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage
        Me.RadMultiPageHtmlBannerCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageHtmlBannerCode"
        __ctrl.SelectedIndex = 0
        __ctrl.ScrollBars = CType(5, Telerik.Web.UI.MultiPageScrollBars)

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __ctrl1 = Me.__BuildControlPageViewHtmlBannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPlaceHolderHtmlBannerInformation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolderHtmlBannerInformation() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder
        Me.PlaceHolderHtmlBannerInformation = __ctrl
        __ctrl.ID = "PlaceHolderHtmlBannerInformation"

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""float:left;"">"))

        __ctrl1 = Me.__BuildControlLiteralHtmlBanner()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & _
        "                    <div style=""float:left;padding-left:10px;"">" & vbCrLf & "                        "))

        __ctrl1 = Me.__BuildControlRadTabStripHtmlBannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl1 = Me.__BuildControlRadMultiPageHtmlBannerCode()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
        "                    </div>" & vbCrLf & "                "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPageViewBanners control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewBanners() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PageViewBanners = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewBanners"
        __ctrl.Selected = true

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

        __ctrl1 = Me.__BuildControlPlaceHolder560x95BannerInformation()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "                "))

        __ctrl1 = Me.__BuildControlPlaceHolder350x20BannerInformation()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "                "))

        __ctrl1 = Me.__BuildControlPlaceHolder160BannerInformation()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "                "))

        __ctrl1 = Me.__BuildControlPlaceHolderHtmlBannerInformation()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPageBanners control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageBanners() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage
        Me.RadMultiPageBanners = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageBanners"
        __ctrl.SelectedIndex = 0

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __ctrl1 = Me.__BuildControlPageViewBanners()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPanelContainer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As TCAdmin.SDK.Web.UI.Panel
        __ctrl = New TCAdmin.SDK.Web.UI.Panel
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = true

        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))

        __ctrl1 = Me.__BuildControlRadTabStripBanners()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))

        __ctrl1 = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17064, 278, true))

        __ctrl1 = Me.__BuildControlLabelStatus()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))

        __ctrl1 = Me.__BuildControlLabelStatusDisplay()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))

        __ctrl1 = Me.__BuildControlLabelLink()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))

        __ctrl1 = Me.__BuildControlHyperlinkGameTracker()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17342, 259, true))

        __ctrl1 = Me.__BuildControlRadMultiPageBanners()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))

        Return __ctrl
    End Function

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As ASP.interface_gamehosting_usercontrols_servicegametrackerbanners_ascx)
        Dim parser As System.Web.UI.IParserAccessor
        parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.Control

        __ctrl1 = Me.__BuildControlPanelContainer()
        parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
