' Builds the Steam account form as a tree of controls: a panel holding a tab strip, a toolbar and
' a multipage, whose single page view lays out account, password and API key fields inside table
' markup. FrameworkInitialize points the control at a string resource and then builds the tree
' from the top, starting at __BuildControlTree. Each builder creates one control, stores it in the
' inherited field of the same name so other code can reach it, applies the theme skin, and returns
' it for its parent to add. The tab and its page view are linked only by matching ID strings, and
' so are the tab strip and the multipage.
Option Strict On

Namespace ASP
    ''' <summary>
    ''' Only builds and lays out controls; this class declares no event handlers or data logic of
    ''' its own.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_steamaccount_ascx
        Inherits Global.Web.GameHosting.SteamAccount1

        ''' <summary>
        ''' Shared by all instances: the first constructor loads the string resource and sets this
        ''' flag, so later instances reuse the same object instead of reading it again.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the resource that FrameworkInitialize passes to SetStringResourcePointer; the page
        ''' view's resource-based literals take their markup from it.
        ''' </summary>
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/SteamAccount.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' CType on a reference type throws InvalidCastException if the request's profile is not a
        ''' DefaultProfile.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers such as Page_Load by method name,
        ''' so any handler must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Same cast rule as Profile: an application instance of another type throws instead of
        ''' returning Nothing.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabSteamInfo() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            TabSteamInfo = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Steam Account Info"
            tab.PageViewID = "PageViewSteamInfo"
            CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabSteamInfo")
            tab.Visible = False
            Return tab
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(__ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = __BuildControlTabSteamInfo()
            __ctrl.Add(tab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripSteamAccount() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStripSteamAccount = tabStrip
            ' SkinID is assigned before ApplyStyleSheetSkin so that the named theme skin, not the
            ' default one, is applied; every builder that sets a SkinID keeps this order.
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripSteamAccount"
            tabStrip.MultiPageID = "RadMultiPageSteamAccount"
            tabStrip.SelectedIndex = 0
            ' Tabs are added only after the strip's own properties are set, so the tab's
            ' PageViewID is resolved against a strip that is already configured.
            __BuildControl__control2(tabStrip.Tabs)
            Return tabStrip
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = CType(toolBar, Global.Web.Base.TabToolBar)
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamAccount() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSteamAccount = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSteamAccount"
            label.Text = "Steam Account:"
            label.EnableViewState = False
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamAccount() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSteamAccount = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxSteamAccount"
            textBox.MaxLength = 255
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamPassword() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSteamPassword = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSteamPassword"
            label.Text = "Steam Password:"
            label.EnableViewState = False
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamPassword() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSteamPassword = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxSteamPassword"
            textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelInformation() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelInformation = label
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelInformation"
            label.HtmlEncode = False
            label.Text = "If SteamGuard is enabled follow <a href='http://help.example/SteamCmd#Activate_your_account_with_Steam_Guard' target='__blank'>these instructions</a>."
            label.EnableViewState = False
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamApiKey() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSteamApiKey = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSteamApiKey"
            label.Text = "Steam API Key:"
            label.EnableViewState = False
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamApiKey() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSteamApiKey = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxSteamApiKey"
            textBox.MaxLength = 255
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamApiKeyHelp() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSteamApiKeyHelp = label
            label.ApplyStyleSheetSkin(Me.Page)
            label.EnableViewState = False
            label.HtmlEncode = False
            label.ID = "LabelSteamApiKeyHelp"
            label.Text = "Get your Steam API key at <a href='https://steamcommunity.com/dev/apikey' target='_blank'>steamcommunity.com/dev/apikey</a>"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewSteamInfo() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PageViewSteamInfo = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewSteamInfo"
            ' Selected True agrees with SelectedIndex 0 on both the multipage and the strip, so
            ' this page view shows on first load.
            pageView.Selected = True
            Dim labelAccount As TCAdmin.SDK.Web.UI.Label
            Dim textBoxAccount As TCAdmin.SDK.Web.UI.TextBox
            Dim labelPassword As TCAdmin.SDK.Web.UI.Label
            Dim textBoxPassword As TCAdmin.SDK.Web.UI.TextBox
            Dim labelInfo, labelApiKey As TCAdmin.SDK.Web.UI.Label
            Dim textBoxApiKey As TCAdmin.SDK.Web.UI.TextBox
            Dim labelApiKeyHelp As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = pageView
            ' Reads 311 characters from offset 0 of the string resource set in
            ' FrameworkInitialize. The later chunk starts at offset 311 and runs for 277
            ' characters, so together the two cover offsets 0 to 587 without a gap.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 311, True))
            labelAccount = __BuildControlLabelSteamAccount()
            parser.AddParsedSubObject(labelAccount)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxAccount = __BuildControlTextBoxSteamAccount()
            parser.AddParsedSubObject(textBoxAccount)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">" & vbCrLf & "                        "))
            labelPassword = __BuildControlLabelSteamPassword()
            parser.AddParsedSubObject(labelPassword)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxPassword = __BuildControlTextBoxSteamPassword()
            parser.AddParsedSubObject(textBoxPassword)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""StaticValidator"" style=""padding-top:5px;"">"))
            labelInfo = __BuildControlLabelInformation()
            parser.AddParsedSubObject(labelInfo)
            ' This second resource chunk fills the markup between the information label and the
            ' API key label.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(311, 277, True))
            labelApiKey = __BuildControlLabelSteamApiKey()
            parser.AddParsedSubObject(labelApiKey)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxApiKey = __BuildControlTextBoxSteamApiKey()
            parser.AddParsedSubObject(textBoxApiKey)
            ' Opens the div that the final literal closes right after the API key help label.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""StaticValidator"" style=""padding-top:5px;"">"))
            labelApiKeyHelp = __BuildControlLabelSteamApiKeyHelp()
            parser.AddParsedSubObject(labelApiKeyHelp)
            ' Closes the help div, the API key row, a spacer row spanning both columns, and the
            ' table.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return pageView
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageSteamAccount() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPageSteamAccount = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageSteamAccount"
            multiPage.SelectedIndex = 0
            Dim pageView As Telerik.Web.UI.RadPageView
            Dim parser As System.Web.UI.IParserAccessor = multiPage
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            pageView = __BuildControlPageViewSteamInfo()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return multiPage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim parser As System.Web.UI.IParserAccessor = panel
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStripSteamAccount()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            multiPage = __BuildControlRadMultiPageSteamAccount()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As interface_gamehosting_usercontrols_steamaccount_ascx)
            Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(panel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
