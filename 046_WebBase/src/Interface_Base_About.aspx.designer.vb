Option Strict On
Option Explicit On

Imports Web.Base
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace Global.ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_about_aspx
        Inherits Global.Web.Base.About
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/About.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(3) As String
                dependencies(0) = "~/Interface/Base/About.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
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
        Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance,global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            RadAjaxManager1 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabLicenseInfo() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            TabLicenseInfo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "License Information"
            ctrl.PageViewID = "PageViewLicenseInformation"
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabLicenseInfo")
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tab As Global.Telerik.Web.UI.RadTab = __BuildControlTabLicenseInfo()
            __ctrl.Add(tab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripAbout() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            RadTabStripAbout = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStripAbout"
            ctrl.MultiPageID = "RadMultiPageAbout"
            ctrl.SelectedIndex = 0
            __BuildControl__control2(ctrl.Tabs)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelKey() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelKey = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelKey"
            ctrl.Text = "License Key:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelKeyDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelKeyDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelKeyDisplay"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxKey() As Global.TCAdmin.SDK.Web.UI.MaskedTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.MaskedTextBox()
            TextBoxKey = ctrl
            ctrl.SkinID = "MaskedTextBox"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TextBoxKey"
            ctrl.Mask = "aaaaa-aaaaa-aaaaa-aaaaa-aaaaa"
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.SelectionOnFocus = Global.Telerik.Web.UI.SelectionOnFocus.SelectAll
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicensedTo() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicensedTo = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicensedTo"
            ctrl.Text = "Licensed To:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLabelLicensedTo() As Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxLabelLicensedTo = ctrl
            ctrl.ID = "TextBoxLabelLicensedTo"
            ctrl.TextBoxSkinID = "TextBox"
            ctrl.LabelSkinID = "Label"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorLicensedTo() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorLicensedTo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidatorLicensedTo"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxLabelLicensedTo"
            ctrl.ValidationGroup = "SaveLicense"
            ctrl.ErrorMessage = "The name is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLabelLicensedToCompany() As Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBoxLabel()
            TextBoxLabelLicensedToCompany = ctrl
            ctrl.ID = "TextBoxLabelLicensedToCompany"
            ctrl.TextBoxSkinID = "TextBox"
            ctrl.LabelSkinID = "Label"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorLicensedToCompany() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorLicensedToCompany = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidatorLicensedToCompany"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxLabelLicensedToCompany"
            ctrl.ValidationGroup = "SaveLicense"
            ctrl.ErrorMessage = "The company name is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonSaveLicense() As Global.TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            ButtonSaveLicense = ctrl
            ctrl.SkinID = "SaveButton"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ButtonSaveLicense"
            ctrl.EnableViewState = False
            ctrl.Text = "Save"
            ctrl.ValidationGroup = "SaveLicense"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderSave() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderSave = ctrl
            ctrl.ID = "PlaceHolderSave"
            ctrl.Visible = False
            Dim saveButton As Global.TCAdmin.SDK.Web.UI.Button
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""Centered"" colspan=""2"">" & vbCrLf & "                        "))
            saveButton = __BuildControlButtonSaveLicense()
            parser.AddParsedSubObject(saveButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicenseType() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicenseType = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicenseType"
            ctrl.Text = "License Type:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicenseTypeDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicenseTypeDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicenseTypeDisplay"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicensedRemotes() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicensedRemotes = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicensedRemotes"
            ctrl.Text = "Remote Servers:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicensedRemotesDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicensedRemotesDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicensedRemotesDisplay"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicensedUserRemotes() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicensedUserRemotes = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicensedUserRemotes"
            ctrl.Text = "User Remote Servers:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            nameLabel = __BuildControlLabelLicensedUserRemotes()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicensedUserRemotesDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLicensedUserRemotesDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLicensedUserRemotesDisplay"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim valueLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            valueLabel = __BuildControlLabelLicensedUserRemotesDisplay()
            parser.AddParsedSubObject(valueLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control4()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control5()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRLicensedUserRemotes() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            TRLicensedUserRemotes = ctrl
            ctrl.Visible = False
            ctrl.ID = "TRLicensedUserRemotes"
            __BuildControl__control3(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLastUpdate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLastUpdate = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLastUpdate"
            ctrl.Text = "Last Update:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLastUpdateDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLastUpdateDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelLastUpdateDisplay"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewLicenseInformation() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PageViewLicenseInformation = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PageViewLicenseInformation"
            ctrl.Selected = True
            Dim keyLabel, licenseTypeLabel, licenseTypeDisplayLabel, remotesLabel, remotesDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim userRemotesRow As HtmlTableRow
            Dim lastUpdateLabel, lastUpdateDisplayLabel, keyDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim keyTextBox As Global.TCAdmin.SDK.Web.UI.MaskedTextBox
            Dim licensedToLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim licensedToTextBox As Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim licensedToValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim companyTextBox As Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim companyValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim saveHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 311, True))
            keyLabel = __BuildControlLabelKey()
            parser.AddParsedSubObject(keyLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            keyDisplayLabel = __BuildControlLabelKeyDisplay()
            parser.AddParsedSubObject(keyDisplayLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            keyTextBox = __BuildControlTextBoxKey()
            parser.AddParsedSubObject(keyTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            licensedToLabel = __BuildControlLabelLicensedTo()
            parser.AddParsedSubObject(licensedToLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            licensedToTextBox = __BuildControlTextBoxLabelLicensedTo()
            parser.AddParsedSubObject(licensedToTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">" & vbCrLf & "                            "))
            licensedToValidator = __BuildControlRequiredFieldValidatorLicensedTo()
            parser.AddParsedSubObject(licensedToValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            companyTextBox = __BuildControlTextBoxLabelLicensedToCompany()
            parser.AddParsedSubObject(companyTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">" & vbCrLf & "                            "))
            companyValidator = __BuildControlRequiredFieldValidatorLicensedToCompany()
            parser.AddParsedSubObject(companyValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf))
            saveHolder = __BuildControlPlaceHolderSave()
            parser.AddParsedSubObject(saveHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            licenseTypeLabel = __BuildControlLabelLicenseType()
            parser.AddParsedSubObject(licenseTypeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            licenseTypeDisplayLabel = __BuildControlLabelLicenseTypeDisplay()
            parser.AddParsedSubObject(licenseTypeDisplayLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            remotesLabel = __BuildControlLabelLicensedRemotes()
            parser.AddParsedSubObject(remotesLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            remotesDisplayLabel = __BuildControlLabelLicensedRemotesDisplay()
            parser.AddParsedSubObject(remotesDisplayLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            userRemotesRow = __BuildControlTRLicensedUserRemotes()
            parser.AddParsedSubObject(userRemotesRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            lastUpdateLabel = __BuildControlLabelLastUpdate()
            parser.AddParsedSubObject(lastUpdateLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            lastUpdateDisplayLabel = __BuildControlLabelLastUpdateDisplay()
            parser.AddParsedSubObject(lastUpdateDisplayLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageAbout() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            RadMultiPageAbout = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPageAbout"
            ctrl.SelectedIndex = 0
            Dim pageView As Global.Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            pageView = __BuildControlPageViewLicenseInformation()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = ctrl
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStripAbout()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPageAbout()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim container As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            container = __BuildControlPanelContainer()
            parser.AddParsedSubObject(container)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_about_aspx)
            __ctrl.PageId = 27
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent1)))
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1309895337
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
