Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_installmod_ascx
        Inherits Global.Web.GameHosting.InstallMod1

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/InstallMod.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatedControlDefaultValues() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "PanelConfig"
            updatedControl.UpdatePanelHeight = Global.System.Web.UI.WebControls.Unit.Empty
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlUpdatedControlsDefaultValues(ByVal collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlUpdatedControlDefaultValues()
            collection.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlAjaxSettingDefaultValues() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadioButtonDefaultValues"
            __BuildControlUpdatedControlsDefaultValues(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatedControlConfigEditor() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "PanelConfig"
            updatedControl.UpdatePanelHeight = Global.System.Web.UI.WebControls.Unit.Empty
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlUpdatedControlsConfigEditor(ByVal collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlUpdatedControlConfigEditor()
            collection.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlAjaxSettingConfigEditor() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadioButtonConfigEditor"
            __BuildControlUpdatedControlsConfigEditor(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlAjaxSettings(ByVal collection As Telerik.Web.UI.AjaxSettingsCollection)
            Dim settingDefaultValues As Telerik.Web.UI.AjaxSetting = __BuildControlAjaxSettingDefaultValues()
            collection.Add(settingDefaultValues)
            Dim settingConfigEditor As Telerik.Web.UI.AjaxSetting = __BuildControlAjaxSettingConfigEditor()
            collection.Add(settingConfigEditor)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim proxy As New Telerik.Web.UI.RadAjaxManagerProxy()
            RadAjaxManagerProxy1 = proxy
            proxy.ID = "RadAjaxManagerProxy1"
            __BuildControlAjaxSettings(proxy.AjaxSettings)
            Return proxy
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabConfig() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            TabConfig = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            DirectCast(tab, IAttributeAccessor).SetAttribute("ID", "TabConfig")
            tab.Text = "Configuration"
            tab.PageViewID = "PageViewConfig"
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTabs(ByVal collection As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = __BuildControlTabConfig()
            collection.Add(tab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripModInstall() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStripModInstall = tabStrip
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripModInstall"
            tabStrip.MultiPageID = "RadMultiPageModInstall"
            tabStrip.SelectedIndex = 0
            __BuildControlTabs(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = toolBar
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelModInstallUsing() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelModInstallUsing = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelModInstallUsing"
            label.EnableViewState = False
            label.Text = "Install Mod Using:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCellModInstallUsingName() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            label = __BuildControlLabelModInstallUsing()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonDefaultValues() As TCAdmin.SDK.Web.UI.RadioButton
            Dim radioButton As New TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonDefaultValues = radioButton
            radioButton.SkinID = "RadioButton"
            radioButton.ApplyStyleSheetSkin(Me.Page)
            radioButton.ID = "RadioButtonDefaultValues"
            radioButton.AutoPostBack = True
            radioButton.Checked = True
            radioButton.GroupName = "ModInstallUsing"
            radioButton.Text = "Default values"
            Return radioButton
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonConfigEditor() As TCAdmin.SDK.Web.UI.RadioButton
            Dim radioButton As New TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonConfigEditor = radioButton
            radioButton.SkinID = "RadioButton"
            radioButton.ApplyStyleSheetSkin(Me.Page)
            radioButton.ID = "RadioButtonConfigEditor"
            radioButton.AutoPostBack = True
            radioButton.GroupName = "ModInstallUsing"
            radioButton.Text = "Configuration editor"
            Return radioButton
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCellModInstallUsingValue() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim defaultValues, configEditor As TCAdmin.SDK.Web.UI.RadioButton
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            defaultValues = __BuildControlRadioButtonDefaultValues()
            parser.AddParsedSubObject(defaultValues)
            configEditor = __BuildControlRadioButtonConfigEditor()
            parser.AddParsedSubObject(configEditor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlCellsModInstallUsing(ByVal collection As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControlCellModInstallUsingName()
            collection.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControlCellModInstallUsingValue()
            collection.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRModInstallUsing() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRModInstallUsing = row
            row.ID = "TRModInstallUsing"
            __BuildControlCellsModInstallUsing(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderModInstallSettings() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderModInstallSettings = placeHolder
            placeHolder.ID = "PlaceHolderModInstallSettings"
            placeHolder.EnableViewState = False
            Return placeHolder
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelConfig() As TCAdmin.SDK.Web.UI.Panel
            Dim panel As New TCAdmin.SDK.Web.UI.Panel()
            PanelConfig = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelConfig"
            Dim row As HtmlTableRow
            Dim placeHolder As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(279, 257, True))
            row = __BuildControlTRModInstallUsing()
            parser.AddParsedSubObject(row)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            placeHolder = __BuildControlPlaceHolderModInstallSettings()
            parser.AddParsedSubObject(placeHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewConfig() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PageViewConfig = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewConfig"
            pageView.Selected = True
            Dim panel As TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            panel = __BuildControlPanelConfig()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageModInstall() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPageModInstall = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageModInstall"
            multiPage.SelectedIndex = 0
            multiPage.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Auto
            Dim pageView As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            pageView = __BuildControlPageViewConfig()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return multiPage
        End Function

        <DebuggerNonUserCode()>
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
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStripModInstall()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            multiPage = __BuildControlRadMultiPageModInstall()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal container As interface_gamehosting_usercontrols_installmod_ascx)
            Dim proxy As Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManagerProxy1()
            Dim panel As TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(proxy)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf))
            panel = __BuildControlPanelContainer()
            parser.AddParsedSubObject(panel)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
