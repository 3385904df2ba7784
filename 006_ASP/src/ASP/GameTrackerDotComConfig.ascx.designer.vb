Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx
    Inherits Global.Web.GameHosting.GameTrackerDotComConfig1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameTrackerDotComConfig.ascx"
        If (interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx.__initialized = False) Then
            interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx.__stringResource = Me.ReadStringResource()
            interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx.__initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "DropDownListGames"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LinkButtonDownloadGames"
        Me.__BuildControl__control4(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy
        __ctrl = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Me.__BuildControl__control2(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabGeneral() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabGeneral = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "General Information"
        __ctrl.PageViewID = "PageViewGeneral"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabGeneral")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustomCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustomCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Custom Code"
        __ctrl.PageViewID = "PageViewCustomCode"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustomCode")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabGeneral()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustomCode()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripMonitoringConfig() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripMonitoringConfig = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripMonitoringConfig"
        __ctrl.MultiPageID = "RadMultiPageMonitoringConfig"
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control6(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx
        __ctrl = New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = CType(__ctrl, Global.Web.Base.TabToolBar)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxEnableIntegration() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableIntegration = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableIntegration"
        __ctrl.Text = "Enable GameTracker.com integration"
        __ctrl.ToolTip = "Enable GameTracker.com banners and widgets."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxSubmitAfterCreating() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSubmitAfterCreating = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSubmitAfterCreating"
        __ctrl.Text = "Automatically submit public services"
        __ctrl.ToolTip = "Submits public services to GameTracker.com after being created."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxSubmitAfterCreatingPrivate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSubmitAfterCreatingPrivate = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSubmitAfterCreatingPrivate"
        __ctrl.Text = "Automatically submit private services"
        __ctrl.ToolTip = "Submits private services to GameTracker.com after being created."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxEnableUserSubmission() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableUserSubmission = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableUserSubmission"
        __ctrl.Text = "Allow manual submission by user"
        __ctrl.ToolTip = "Allow the user to submit the service manually. Administrators will always have this option enabled."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGameType() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameType = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameType"
        __ctrl.Text = "Type:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListGames() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListGames = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListGames"
        __ctrl.DataTextField = "Value"
        __ctrl.DataValueField = "Key"
        __ctrl.ToolTip = "Select the game or voice server type."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImageRestart() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.ImageRestart = __ctrl
        __ctrl.SkinID = "ImageRestart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ImageRestart"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButtonDownloadGames() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonDownloadGames = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonDownloadGames"
        __ctrl.ToolTip = "Update the list of games supported by GameTracker.com"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImageRestart()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelBanners() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBanners = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBanners"
        __ctrl.Text = "Server Banners"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxDisplay560x85Banner() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDisplay560x85Banner = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisplay560x85Banner"
        __ctrl.Text = "Display the 560x95 banner"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxDisplay350x20Banner() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDisplay350x20Banner = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisplay350x20Banner"
        __ctrl.Text = "Display the 350x20 banner"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxDisplay160Banner() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDisplay160Banner = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisplay160Banner"
        __ctrl.Text = "Display the 160px vertical banner"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxDisplayHtmlBanner() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDisplayHtmlBanner = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisplayHtmlBanner"
        __ctrl.Text = "Display the HTML vertical banner"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As interface_base_usercontrols_recordinformation_ascx
        __ctrl = New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = CType(__ctrl, Global.Web.Base.RecordInformation)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelGeneralContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelGeneralContainer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelGeneralContainer"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10071, 447, True))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnableIntegration()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10518, 266, True))
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSubmitAfterCreating()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10784, 266, True))
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSubmitAfterCreatingPrivate()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11050, 266, True))
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnableUserSubmission()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">"))
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameType()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListGames()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonDownloadGames()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11316, 330, True))
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelBanners()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11646, 423, True))
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDisplay560x85Banner()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12069, 266, True))
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDisplay350x20Banner()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12335, 266, True))
        Dim __ctrl11 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDisplay160Banner()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12601, 266, True))
        Dim __ctrl12 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDisplayHtmlBanner()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        Dim __ctrl13 As interface_base_usercontrols_recordinformation_ascx = Me.__BuildControlRecordInformation1()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewGeneral() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewGeneral = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewGeneral"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelGeneralContainer()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCustom560x95BannerCode() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCustom560x95BannerCode = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustom560x95BannerCode"
        __ctrl.Text = "Custom 560x95 Banner Code"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustom560x95BannerHtmlCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustom560x95BannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Website/Blog Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustom560x95BannerHtmlCode")
        __ctrl.PageViewID = "PageViewCustom560x95BannerHtmlCode"
        __ctrl.Selected = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustom560x95BannerForumCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustom560x95BannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Forum Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustom560x95BannerForumCode")
        __ctrl.PageViewID = "PageViewCustom560x95BannerForumCode"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control7(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustom560x95BannerHtmlCode()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustom560x95BannerForumCode()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripCustom560x95BannerCode() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripCustom560x95BannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripCustom560x95BannerCode"
        __ctrl.MultiPageID = "RadMultiPageCustom560x95BannerCode"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control7(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustom560x95BannerHtmlCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustom560x95BannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustom560x95BannerHtmlCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the 560x95 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustom560x95BannerHtmlCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustom560x95BannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustom560x95BannerHtmlCode"
        __ctrl.Selected = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustom560x95BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustom560x95BannerForumCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustom560x95BannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustom560x95BannerForumCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the 560x95 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustom560x95BannerForumCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustom560x95BannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustom560x95BannerForumCode"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustom560x95BannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageCustom560x95BannerCode() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageCustom560x95BannerCode = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageCustom560x95BannerCode"
        __ctrl.SelectedIndex = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustom560x95BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustom560x95BannerForumCode()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCustom350x20BannerCode() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCustom350x20BannerCode = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustom350x20BannerCode"
        __ctrl.Text = "Custom 350x20 Banner Code"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustom350x20BannerHtmlCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustom350x20BannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Website/Blog Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustom350x20BannerHtmlCode")
        __ctrl.PageViewID = "PageViewCustom350x20BannerHtmlCode"
        __ctrl.Selected = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustom350x20BannerForumCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustom350x20BannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Forum Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustom350x20BannerForumCode")
        __ctrl.PageViewID = "PageViewCustom350x20BannerForumCode"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustom350x20BannerHtmlCode()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustom350x20BannerForumCode()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripCustom350x20BannerCode() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripCustom350x20BannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripCustom350x20BannerCode"
        __ctrl.MultiPageID = "RadMultiPageCustom350x20BannerCode"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control8(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustom350x20BannerHtmlCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustom350x20BannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustom350x20BannerHtmlCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the 350x20 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustom350x20BannerHtmlCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustom350x20BannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustom350x20BannerHtmlCode"
        __ctrl.Selected = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustom350x20BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustom350x20BannerForumCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustom350x20BannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustom350x20BannerForumCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the 350x20 banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustom350x20BannerForumCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustom350x20BannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustom350x20BannerForumCode"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustom350x20BannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageCustom350x20BannerCode() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageCustom350x20BannerCode = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageCustom350x20BannerCode"
        __ctrl.SelectedIndex = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustom350x20BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustom350x20BannerForumCode()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCustom160BannerCode() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCustom160BannerCode = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustom160BannerCode"
        __ctrl.Text = "Custom 160px Vertical Banner Code"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustom160BannerHtmlCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustom160BannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Website/Blog Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustom160BannerHtmlCode")
        __ctrl.PageViewID = "PageViewCustom160BannerHtmlCode"
        __ctrl.Selected = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustom160BannerForumCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustom160BannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Forum Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustom160BannerForumCode")
        __ctrl.PageViewID = "PageViewCustom160BannerForumCode"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustom160BannerHtmlCode()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustom160BannerForumCode()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripCustom160BannerCode() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripCustom160BannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripCustom160BannerCode"
        __ctrl.MultiPageID = "RadMultiPageCustom160BannerCode"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control9(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustom160BannerHtmlCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustom160BannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustom160BannerHtmlCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the 160px vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustom160BannerHtmlCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustom160BannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustom160BannerHtmlCode"
        __ctrl.Selected = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustom160BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustom160BannerForumCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustom160BannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustom160BannerForumCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the 160px vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustom160BannerForumCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustom160BannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustom160BannerForumCode"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustom160BannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageCustom160BannerCode() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageCustom160BannerCode = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageCustom160BannerCode"
        __ctrl.SelectedIndex = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustom160BannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustom160BannerForumCode()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCustomHtmlBannerCode() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCustomHtmlBannerCode = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomHtmlBannerCode"
        __ctrl.Text = "Custom Html Banner Code"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustomHtmlBannerHtmlCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustomHtmlBannerHtmlCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Website/Blog Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustomHtmlBannerHtmlCode")
        __ctrl.PageViewID = "PageViewCustomHtmlBannerHtmlCode"
        __ctrl.Selected = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCustomHtmlBannerForumCode() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustomHtmlBannerForumCode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Forum Code"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustomHtmlBannerForumCode")
        __ctrl.PageViewID = "PageViewCustomHtmlBannerForumCode"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustomHtmlBannerHtmlCode()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustomHtmlBannerForumCode()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripCustomHtmlBannerCode() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripCustomHtmlBannerCode = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripCustomHtmlBannerCode"
        __ctrl.MultiPageID = "RadMultiPageCustomHtmlBannerCode"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        Me.__BuildControl__control10(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustomHtmlBannerHtmlCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustomHtmlBannerHtmlCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomHtmlBannerHtmlCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the HTML vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustomHtmlBannerHtmlCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustomHtmlBannerHtmlCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustomHtmlBannerHtmlCode"
        __ctrl.Selected = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomHtmlBannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCustomHtmlBannerForumCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustomHtmlBannerForumCode = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomHtmlBannerForumCode"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(560.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(95.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolTip = "Custom code for the HTML vertical banner. Leave blank to use the defaults. Use the <b>$[IpAddress]</b> and <b>$[Port]</b> variables to specify the IP and port."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustomHtmlBannerForumCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustomHtmlBannerForumCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustomHtmlBannerForumCode"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomHtmlBannerForumCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageCustomHtmlBannerCode() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageCustomHtmlBannerCode = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageCustomHtmlBannerCode"
        __ctrl.SelectedIndex = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustomHtmlBannerHtmlCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustomHtmlBannerForumCode()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCustomCode() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustomCode = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustomCode"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12867, 322, True))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustom560x95BannerCode()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13189, 277, True))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripCustom560x95BannerCode()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageCustom560x95BannerCode()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13466, 294, True))
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustom350x20BannerCode()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13760, 296, True))
        Dim __ctrl5 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripCustom350x20BannerCode()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl6 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageCustom350x20BannerCode()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14056, 294, True))
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustom160BannerCode()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14350, 296, True))
        Dim __ctrl8 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripCustom160BannerCode()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl9 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageCustom160BannerCode()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14646, 294, True))
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomHtmlBannerCode()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14940, 277, True))
        Dim __ctrl11 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripCustomHtmlBannerCode()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl12 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageCustomHtmlBannerCode()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageMonitoringConfig() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageMonitoringConfig = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageMonitoringConfig"
        __ctrl.SelectedIndex = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewGeneral()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewCustomCode()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "        "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripMonitoringConfig()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl2 As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageMonitoringConfig()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx.__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
