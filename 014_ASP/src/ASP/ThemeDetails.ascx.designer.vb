Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_themedetails_ascx
        Inherits Global.Web.Base.ThemeDetails

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ThemeDetails.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
            Dim ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
            Me.RadScriptBlock1 = ctrl
            ctrl.ID = "RadScriptBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    window.SelectedHtmlField = """)
            __w.Write(Me.TextBoxHtmlHeader.ClientID)
            __w.Write(""";" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabThemeInfo() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabThemeInfo = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabThemeInfo")
            ctrl.Text = "Theme Information"
            ctrl.PageViewID = "PageViewThemeInfo"
            ctrl.Selected = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabThemeOptions() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabThemeOptions = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabThemeOptions")
            ctrl.Text = "Theme Options"
            ctrl.PageViewID = "PageViewThemeOptions"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabThemeAdvanced() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabThemeAdvanced = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabThemeAdvanced")
            ctrl.Text = "Advanced"
            ctrl.PageViewID = "PageViewAdvanced"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tabInfo As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabThemeInfo()
            __ctrl.Add(tabInfo)
            Dim tabOptions As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabThemeOptions()
            __ctrl.Add(tabOptions)
            Dim tabAdvanced As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabThemeAdvanced()
            __ctrl.Add(tabAdvanced)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripLanguageDetails() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripLanguageDetails = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripLanguageDetails"
            ctrl.MultiPageID = "RadMultiPageThemeDetails"
            ctrl.SelectedIndex = 0
            Me.__BuildControl__control2(ctrl.Tabs)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelThemeLocation() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelThemeLocation = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelThemeLocation"
            ctrl.Text = "Location:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelThemeLocationDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelThemeLocationDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelThemeLocationDisplay"
            ctrl.ToolTip = "The directory where your theme is located."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelThemeOwner() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelThemeOwner = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelThemeOwner"
            ctrl.Text = "Theme Owner:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim ownerLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelThemeOwner()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(ownerLabel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsersOwner() As Global.ASP.interface_base_usercontrols_objectselection_users_ascx
            Dim ctrl As New Global.ASP.interface_base_usercontrols_objectselection_users_ascx()
            Me.UsersOwner = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "UsersOwner"
            ctrl.AutoDataBind = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim ownerSelection As Global.ASP.interface_base_usercontrols_objectselection_users_ascx = Me.__BuildControlUsersOwner()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(ownerSelection)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = Me.__BuildControl__control4()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = Me.__BuildControl__control5()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRThemeOwner() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            Me.TRThemeOwner = ctrl
            ctrl.ID = "TRThemeOwner"
            Me.__BuildControl__control3(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSystemTheme() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSystemTheme = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSystemTheme"
            ctrl.Text = "System Theme:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim systemThemeLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSystemTheme()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(systemThemeLabel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListSystemTheme() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListSystemTheme = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListSystemTheme"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim systemThemeList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListSystemTheme()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(systemThemeList)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = Me.__BuildControl__control7()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = Me.__BuildControl__control8()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRSystemTheme() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            Me.TRSystemTheme = ctrl
            ctrl.ID = "TRSystemTheme"
            ctrl.Visible = False
            Me.__BuildControl__control6(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelName = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelName"
            ctrl.Text = "Name:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxName = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxName"
            ctrl.ToolTip = "The name shown in the themes list."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorName = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorName"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxName"
            ctrl.ValidationGroup = "Theme"
            ctrl.ErrorMessage = "The theme's name is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPageTitle() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelPageTitle = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPageTitle"
            ctrl.Text = "Page Title:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPageTitle() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxPageTitle = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxPageTitle"
            ctrl.Text = "TCAdmin - "
            ctrl.ToolTip = "The prefix added to the page titles."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorPageTitle() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorPageTitle = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorPageTitle"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxPageTitle"
            ctrl.ValidationGroup = "Theme"
            ctrl.ErrorMessage = "The page title is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelHostName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelHostName = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelHostName"
            ctrl.Text = "Hostname:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxHostName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxHostName = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxHostName"
            ctrl.ToolTip = "This theme is selected automatically when the control panel is accessed using this hostname. <b>The hostname should resolve to {0}</b>."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLogOutUrl() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelLogOutUrl = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelLogOutUrl"
            ctrl.Text = "Logout Url:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLogOutUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxLogOutUrl = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxLogOutUrl"
            ctrl.ToolTip = "The url where the user is redirected after logging out. leave blank to use the default url configured by the administrator."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDefaultResellerTheme() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDefaultResellerTheme = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxDefaultResellerTheme"
            ctrl.Text = "Default reseller theme"
            ctrl.ToolTip = "If checked, a copy of this theme is assigned to the reseller when it is created. It can still be disabled if you don't want it to show up in the themes list."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim resellerThemeCheck As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDefaultResellerTheme()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(resellerThemeCheck)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = Me.__BuildControl__control10()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = Me.__BuildControl__control11()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRDefaultResellerTheme() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            Me.TRDefaultResellerTheme = ctrl
            ctrl.ID = "TRDefaultResellerTheme"
            Me.__BuildControl__control9(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnabled = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxEnabled"
            ctrl.Text = "Enabled"
            ctrl.Checked = True
            ctrl.ToolTip = "Disable this theme if you don't want it to show up in the themes list."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim enabledCheck As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnabled()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(enabledCheck)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = Me.__BuildControl__control13()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = Me.__BuildControl__control14()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTREnabled() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            Me.TREnabled = ctrl
            ctrl.ID = "TREnabled"
            Me.__BuildControl__control12(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDefault() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDefault = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxDefault"
            ctrl.Text = "Default"
            ctrl.ToolTip = "If the user has not selected a theme, the default theme is used."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelThemeType() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelThemeType = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelThemeType"
            ctrl.Text = "Theme Type:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim themeTypeLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelThemeType()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(themeTypeLabel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonBasicTheme() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonBasicTheme = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonBasicTheme"
            ctrl.GroupName = "ThemeType"
            ctrl.Checked = True
            ctrl.Text = "Basic"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonAdvancedTheme() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonAdvancedTheme = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonAdvancedTheme"
            ctrl.GroupName = "ThemeType"
            ctrl.Text = "Advanced"
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim basicRadio As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonBasicTheme()
            Dim advancedRadio As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(basicRadio)
            advancedRadio = Me.__BuildControlRadioButtonAdvancedTheme()
            parser.AddParsedSubObject(advancedRadio)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = Me.__BuildControl__control17()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = Me.__BuildControl__control18()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            ctrl.Visible = False
            Me.__BuildControl__control16(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelThemeInfo() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelThemeInfo = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelThemeInfo"
            Dim locationLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim pageTitleValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim hostNameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim hostNameText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim logOutUrlLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim logOutUrlText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim resellerThemeRow, enabledRow As HtmlTableRow
            Dim defaultCheck As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim themeTypeRow As HtmlTableRow
            Dim locationDisplay As Global.TCAdmin.SDK.Web.UI.Label
            Dim ownerRow, systemThemeRow As HtmlTableRow
            Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim nameText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim nameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim pageTitleLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim pageTitleText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2377, 313, True))
            locationLabel = Me.__BuildControlLabelThemeLocation()
            parser.AddParsedSubObject(locationLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">"))
            locationDisplay = Me.__BuildControlLabelThemeLocationDisplay()
            parser.AddParsedSubObject(locationDisplay)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
            ownerRow = Me.__BuildControlTRThemeOwner()
            parser.AddParsedSubObject(ownerRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            systemThemeRow = Me.__BuildControlTRSystemTheme()
            parser.AddParsedSubObject(systemThemeRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">"))
            nameLabel = Me.__BuildControlLabelName()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            nameText = Me.__BuildControlTextBoxName()
            parser.AddParsedSubObject(nameText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div class=""Validator"">" & vbCrLf & "                                "))
            nameValidator = Me.__BuildControlRequiredFieldValidatorName()
            parser.AddParsedSubObject(nameValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">"))
            pageTitleLabel = Me.__BuildControlLabelPageTitle()
            parser.AddParsedSubObject(pageTitleLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            pageTitleText = Me.__BuildControlTextBoxPageTitle()
            parser.AddParsedSubObject(pageTitleText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div class=""Validator"">" & vbCrLf & "                                "))
            pageTitleValidator = Me.__BuildControlRequiredFieldValidatorPageTitle()
            parser.AddParsedSubObject(pageTitleValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">"))
            hostNameLabel = Me.__BuildControlLabelHostName()
            parser.AddParsedSubObject(hostNameLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">"))
            hostNameText = Me.__BuildControlTextBoxHostName()
            parser.AddParsedSubObject(hostNameText)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">"))
            logOutUrlLabel = Me.__BuildControlLabelLogOutUrl()
            parser.AddParsedSubObject(logOutUrlLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">"))
            logOutUrlText = Me.__BuildControlTextBoxLogOutUrl()
            parser.AddParsedSubObject(logOutUrlText)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
            resellerThemeRow = Me.__BuildControlTRDefaultResellerTheme()
            parser.AddParsedSubObject(resellerThemeRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            enabledRow = Me.__BuildControlTREnabled()
            parser.AddParsedSubObject(enabledRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName""></td>" & vbCrLf & "                        <td class=""FieldValue"">"))
            defaultCheck = Me.__BuildControlCheckBoxDefault()
            parser.AddParsedSubObject(defaultCheck)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
            themeTypeRow = Me.__BuildControl__control15()
            parser.AddParsedSubObject(themeTypeRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewThemeInfo() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewThemeInfo = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewThemeInfo"
            ctrl.Selected = True
            Dim infoPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            infoPanel = Me.__BuildControlPanelThemeInfo()
            parser.AddParsedSubObject(infoPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelThemeOptionsHeader"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control20
            Return ctrl
        End Function

        Public Sub __DataBinding__control20(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(String.Format(Message_ThemeOptionsHeader, DataBinder.Eval(container, "DataItem.Name")), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HiddenField()
            ctrl.TemplateControl = Me
            ctrl.ID = "HiddenFieldKeyPrefix"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control21
            Return ctrl
        End Function

        Public Sub __DataBinding__control21(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(String.Format("{0}.", DataBinder.Eval(container, "DataItem.Name")), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelItemName"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control24
            Return ctrl
        End Function

        Public Sub __DataBinding__control24(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(CStr(DataBinder.Eval(container, "DataItem.Name")).Replace(".Enabled", String.Empty).Replace(".", " ") & ":", CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HiddenField()
            ctrl.TemplateControl = Me
            ctrl.ID = "HiddenFieldKey"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control25
            Return ctrl
        End Function

        Public Sub __DataBinding__control25(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(CStr(DataBinder.Eval(container, "DataItem.Name")), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As Global.Telerik.Web.UI.RadColorPicker
            Dim ctrl As New Global.Telerik.Web.UI.RadColorPicker()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadColorPickerItemValue"
            ctrl.PaletteModes = Global.Telerik.Web.UI.PaletteModes.All
            ctrl.ShowIcon = True
            ctrl.EnableCustomColor = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control26
            Return ctrl
        End Function

        Public Sub __DataBinding__control26(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.Telerik.Web.UI.RadColorPicker = CType(sender, Global.Telerik.Web.UI.RadColorPicker)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Color")
            target.SelectedColor = Global.System.Drawing.ColorTranslator.FromHtml(CStr(IIf(CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Color"), CStr(DataBinder.Eval(container, "DataItem.Value")), "#000000")))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxItemValue"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control27
            Return ctrl
        End Function

        Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.TextBox = CType(sender, Global.TCAdmin.SDK.Web.UI.TextBox)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(CStr(DataBinder.Eval(container, "DataItem.Value")), CultureInfo.CurrentCulture)
            target.Visible = Not (CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Color") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Logo") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Icon") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Image") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Horizontal.Alignment") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Display") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Enabled") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith("Page.Icons.Per.Row"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxItemValue"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control28
            Return ctrl
        End Function

        Public Sub __DataBinding__control28(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.NumericTextBox = CType(sender, Global.TCAdmin.SDK.Web.UI.NumericTextBox)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith("Page.Icons.Per.Row")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxValue"
            ctrl.Text = "Enabled"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control29
            Return ctrl
        End Function

        Public Sub __DataBinding__control29(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.CheckBox = CType(sender, Global.TCAdmin.SDK.Web.UI.CheckBox)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Enabled")
            target.Checked = CBool(IIf(CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Enabled"), DataBinder.Eval(container, "DataItem.Value"), False))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim item As New ListItem()
            item.Text = "Left"
            item.Value = "left"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As ListItem
            Dim item As New ListItem()
            item.Text = "Right"
            item.Value = "right"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As ListItem
            Dim item As New ListItem()
            item.Text = "Center"
            item.Value = "center"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As ListItem
            Dim item As New ListItem()
            item.Text = "Justify"
            item.Value = "justify"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
            Dim leftItem As ListItem = Me.__BuildControl__control32()
            __ctrl.Add(leftItem)
            Dim rightItem As ListItem = Me.__BuildControl__control33()
            __ctrl.Add(rightItem)
            Dim centerItem As ListItem = Me.__BuildControl__control34()
            __ctrl.Add(centerItem)
            Dim justifyItem As ListItem = Me.__BuildControl__control35()
            __ctrl.Add(justifyItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListHorizontalAlign"
            Me.__BuildControl__control31(ctrl.Items)
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control30
            RemoveHandler ctrl.DataBinding, AddressOf Me.DropDownList_Databinding
            AddHandler ctrl.DataBinding, AddressOf Me.DropDownList_Databinding
            Return ctrl
        End Function

        Public Sub __DataBinding__control30(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.DropDownList = CType(sender, Global.TCAdmin.SDK.Web.UI.DropDownList)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Horizontal.Alignment")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As ListItem
            Dim item As New ListItem()
            item.Text = "Block"
            item.Value = "block"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As ListItem
            Dim item As New ListItem()
            item.Text = "None"
            item.Value = "none"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(ByVal __ctrl As ListItemCollection)
            Dim blockItem As ListItem = Me.__BuildControl__control38()
            __ctrl.Add(blockItem)
            Dim noneItem As ListItem = Me.__BuildControl__control39()
            __ctrl.Add(noneItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListDisplay"
            Me.__BuildControl__control37(ctrl.Items)
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control36
            RemoveHandler ctrl.DataBinding, AddressOf Me.DropDownList_Databinding
            AddHandler ctrl.DataBinding, AddressOf Me.DropDownList_Databinding
            Return ctrl
        End Function

        Public Sub __DataBinding__control36(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.DropDownList = CType(sender, Global.TCAdmin.SDK.Web.UI.DropDownList)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Display")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As FileUpload
            Dim ctrl As New FileUpload()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "FileUpload"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control40
            Return ctrl
        End Function

        Public Sub __DataBinding__control40(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As FileUpload = CType(sender, FileUpload)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Logo") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Icon") Or CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith(".Image")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxDeleteCustomLogo"
            ctrl.Visible = False
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control41
            Return ctrl
        End Function

        Public Sub __DataBinding__control41(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.CheckBox = CType(sender, Global.TCAdmin.SDK.Web.UI.CheckBox)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString("Delete " & CStr(DataBinder.Eval(container, "DataItem.Name")).Replace(".", " ").ToLower(), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As Global.TCAdmin.SDK.Web.UI.Image
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Image()
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ImagePreview"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            ctrl.TemplateControl = Me
            ctrl.ID = "PlaceHolderFileImagePreview"
            ctrl.Visible = False
            Dim previewImage As Global.TCAdmin.SDK.Web.UI.Image
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td><tr>" & vbCrLf & "                                                        <td class=""FieldName""></td>" & vbCrLf & "                                                        <td class=""FieldValue"">"))
            previewImage = Me.__BuildControl__control43()
            parser.AddParsedSubObject(previewImage)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFullScreen"
            ctrl.Text = " (Full screen mode is recommended for 1080p screens)"
            ctrl.CssClass = "LabelOff"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control44
            Return ctrl
        End Function

        Public Sub __DataBinding__control44(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith("FullScreen.Mode.Enabled")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPageIconsPerRow"
            ctrl.Text = " (Only when full screen mode is disabled)"
            ctrl.CssClass = "LabelOff"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control45
            Return ctrl
        End Function

        Public Sub __DataBinding__control45(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith("Page.Icons.Per.Row")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSideBar"
            ctrl.Text = " (Disabling will also disable widgets)"
            ctrl.CssClass = "LabelOff"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control46
            Return ctrl
        End Function

        Public Sub __DataBinding__control46(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Visible = CStr(DataBinder.Eval(container, "DataItem.Name")).EndsWith("Sidebar.Enabled")
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Control)
            Dim itemNameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim deleteLogoCheck As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim imagePreviewHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim fullScreenLabel, iconsPerRowLabel, sideBarLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim keyField As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim colorPicker As Global.Telerik.Web.UI.RadColorPicker
            Dim valueText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim valueNumeric As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim valueCheck As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim alignList, displayList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim fileUploader As FileUpload
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td class=""FieldName"">"))
            itemNameLabel = Me.__BuildControl__control24()
            parser.AddParsedSubObject(itemNameLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td class=""FieldValue"">" & vbCrLf & "                                                    "))
            keyField = Me.__BuildControl__control25()
            parser.AddParsedSubObject(keyField)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            colorPicker = Me.__BuildControl__control26()
            parser.AddParsedSubObject(colorPicker)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            valueText = Me.__BuildControl__control27()
            parser.AddParsedSubObject(valueText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            valueNumeric = Me.__BuildControl__control28()
            parser.AddParsedSubObject(valueNumeric)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            valueCheck = Me.__BuildControl__control29()
            parser.AddParsedSubObject(valueCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            alignList = Me.__BuildControl__control30()
            parser.AddParsedSubObject(alignList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            displayList = Me.__BuildControl__control36()
            parser.AddParsedSubObject(displayList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            fileUploader = Me.__BuildControl__control40()
            parser.AddParsedSubObject(fileUploader)
            deleteLogoCheck = Me.__BuildControl__control41()
            parser.AddParsedSubObject(deleteLogoCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            imagePreviewHolder = Me.__BuildControl__control42()
            parser.AddParsedSubObject(imagePreviewHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            fullScreenLabel = Me.__BuildControl__control44()
            parser.AddParsedSubObject(fullScreenLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            iconsPerRowLabel = Me.__BuildControl__control45()
            parser.AddParsedSubObject(iconsPerRowLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            sideBarLabel = Me.__BuildControl__control46()
            parser.AddParsedSubObject(sideBarLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Repeater
            Dim ctrl As New Repeater()
            ctrl.TemplateControl = Me
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control23))
            ctrl.ID = "RepeaterConfigFileOptions"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control22
            Return ctrl
        End Function

        Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As Repeater = CType(sender, Repeater)
            container = CType(target.BindingContainer, RepeaterItem)
            target.DataSource = DataBinder.Eval(container, "DataItem.ThemeOptions")
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Control)
            Dim headerLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim keyPrefixField As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim optionsRepeater As Repeater
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2690, 338, True))
            headerLabel = Me.__BuildControl__control20()
            parser.AddParsedSubObject(headerLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            keyPrefixField = Me.__BuildControl__control21()
            parser.AddParsedSubObject(keyPrefixField)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3028, 349, True))
            optionsRepeater = Me.__BuildControl__control22()
            parser.AddParsedSubObject(optionsRepeater)
            parser.AddParsedSubObject(New LiteralControl("                                  " & vbCrLf & "                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRepeaterConfigFile() As Repeater
            Dim ctrl As New Repeater()
            Me.RepeaterConfigFile = ctrl
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control19))
            ctrl.ID = "RepeaterConfigFile"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderThemeOptions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderThemeOptions = ctrl
            ctrl.ID = "PlaceHolderThemeOptions"
            Dim configFileRepeater As Repeater = Me.__BuildControlRepeaterConfigFile()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(configFileRepeater)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderBasic() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderBasic = ctrl
            ctrl.ID = "PlaceHolderBasic"
            Dim optionsHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderThemeOptions()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(optionsHolder)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewThemeOptions() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewThemeOptions = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewThemeOptions"
            Dim basicHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3377, 261, True))
            basicHolder = Me.__BuildControlPlaceHolderBasic()
            parser.AddParsedSubObject(basicHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </table>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelVariables() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelVariables = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelVariables"
            ctrl.Text = "Variables:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListVariables() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListVariables = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListVariables"
            ctrl.ToolTip = "List of variables available for the header and footer. These variables can also be used in the custom stylesheet."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkInsertVariable() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
            Me.HyperLinkInsertVariable = ctrl
            ctrl.SkinID = "HyperLinkCommand"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkInsertVariable"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("[ Insert ]"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelHtmlHeader() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelHtmlHeader = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelHtmlHeader"
            ctrl.Text = "Html Header:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxHtmlHeader() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxHtmlHeader = ctrl
            ctrl.SkinID = "TextArea"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxHtmlHeader"
            CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "window.SelectedHtmlField=this.id")
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.Width = New Unit(560.0R, UnitType.Pixel)
            ctrl.Height = New Unit(190.0R, UnitType.Pixel)
            ctrl.ToolTip = "The custom HTML header for this theme. If the value is blank the default header will be used."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelHtmlFooter() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelHtmlFooter = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelHtmlFooter"
            ctrl.Text = "Html Footer:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxHtmlFooter() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxHtmlFooter = ctrl
            ctrl.SkinID = "TextArea"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxHtmlFooter"
            CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "window.SelectedHtmlField=this.id")
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.Width = New Unit(560.0R, UnitType.Pixel)
            ctrl.Height = New Unit(190.0R, UnitType.Pixel)
            ctrl.ToolTip = "The custom HTML footer for this theme. If the value is blank the default footer will be used. <b>Remember to update Footer Height in the Theme Options tab.</b>"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomCss() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomCss = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomCss"
            ctrl.Text = "Custom CSS:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFileUploadCustomCss() As FileUpload
            Dim ctrl As New FileUpload()
            Me.FileUploadCustomCss = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "FileUploadCustomCss"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDeleteCustomCss() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDeleteCustomCss = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxDeleteCustomCss"
            ctrl.Text = "Delete custom CSS"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewAdvanced() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewAdvanced = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewAdvanced"
            Dim variablesLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim deleteCssCheck As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim variablesList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim insertLink As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim headerLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim headerText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim footerLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim footerText As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim cssLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim cssUpload As FileUpload
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3638, 314, True))
            variablesLabel = Me.__BuildControlLabelVariables()
            parser.AddParsedSubObject(variablesLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">"))
            variablesList = Me.__BuildControlDropDownListVariables()
            parser.AddParsedSubObject(variablesList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            insertLink = Me.__BuildControlHyperLinkInsertVariable()
            parser.AddParsedSubObject(insertLink)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">"))
            headerLabel = Me.__BuildControlLabelHtmlHeader()
            parser.AddParsedSubObject(headerLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            headerText = Me.__BuildControlTextBoxHtmlHeader()
            parser.AddParsedSubObject(headerText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">"))
            footerLabel = Me.__BuildControlLabelHtmlFooter()
            parser.AddParsedSubObject(footerLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            footerText = Me.__BuildControlTextBoxHtmlFooter()
            parser.AddParsedSubObject(footerText)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"" >"))
            cssLabel = Me.__BuildControlLabelCustomCss()
            parser.AddParsedSubObject(cssLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            cssUpload = Me.__BuildControlFileUploadCustomCss()
            parser.AddParsedSubObject(cssUpload)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            deleteCssCheck = Me.__BuildControlCheckBoxDeleteCustomCss()
            parser.AddParsedSubObject(deleteCssCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageThemeDetails() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageThemeDetails = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageThemeDetails"
            ctrl.SelectedIndex = 0
            Dim infoView, optionsView, advancedView As Global.Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            infoView = Me.__BuildControlPageViewThemeInfo()
            parser.AddParsedSubObject(infoView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            optionsView = Me.__BuildControlPageViewThemeOptions()
            parser.AddParsedSubObject(optionsView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            advancedView = Me.__BuildControlPageViewAdvanced()
            parser.AddParsedSubObject(advancedView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim toolBar As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            tabStrip = Me.__BuildControlRadTabStripLanguageDetails()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            toolBar = Me.__BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            multiPage = Me.__BuildControlRadMultiPageThemeDetails()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_themedetails_ascx)
            Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1()
            Dim containerPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(scriptBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            containerPanel = Me.__BuildControlPanelContainer()
            parser.AddParsedSubObject(containerPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
