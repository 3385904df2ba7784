Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_fileserverdetails_ascx
        Inherits Global.Web.Base.FileServerDetails

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/FileServerDetails.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabFileServerInfo() As Global.Telerik.Web.UI.RadTab
            Dim control As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            Me.TabFileServerInfo = control
            control.ApplyStyleSheetSkin(Me.Page)
            control.Text = "File Server Settings"
            control.PageViewID = "PageViewFileServerInformation"
            DirectCast(control, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFileServerInfo")
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabFileServerInfo()
            __ctrl.Add(tab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripFileServerDetails() As Global.Telerik.Web.UI.RadTabStrip
            Dim control As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripFileServerDetails = control
            control.SkinID = "RadTabStrip"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RadTabStripFileServerDetails"
            control.MultiPageID = "RadMultiPageFileServerDetails"
            control.SelectedIndex = 0
            control.Visible = True
            Me.__BuildControl__control2(control.Tabs)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim control As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "TabToolBar1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim control As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelName = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelName"
            control.Text = "Name:"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim control As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxName = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxName"
            control.ToolTip = "The file server's name."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim control As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorName = control
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RequiredFieldValidatorName"
            control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            control.ControlToValidate = "TextBoxName"
            control.ValidationGroup = "FileServer"
            control.ErrorMessage = "The file server's name is required."
            control.SetFocusOnError = True
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpIp() As Global.TCAdmin.SDK.Web.UI.Label
            Dim control As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFtpIp = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelFtpIp"
            control.Text = "FTP IP:"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpIp() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim control As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxFtpIp = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxFtpIp"
            control.ToolTip = "The file server's IP or hostname."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorFtpIp() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim control As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorFtpIp = control
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RequiredFieldValidatorFtpIp"
            control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            control.ControlToValidate = "TextBoxFtpIp"
            control.ValidationGroup = "FileServer"
            control.ErrorMessage = "The file server's IP is required."
            control.SetFocusOnError = True
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpPort() As Global.TCAdmin.SDK.Web.UI.Label
            Dim control As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFtpPort = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelFtpPort"
            control.EnableViewState = False
            control.Text = "FTP Port:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxFtpPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim control As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxFtpPort = control
            control.SkinID = "NumericTextBoxUInt"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "NumericTextBoxFtpPort"
            control.Value = New Global.System.Nullable(Of Double)(21.0R)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpUser() As Global.TCAdmin.SDK.Web.UI.Label
            Dim control As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFtpUser = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelFtpUser"
            control.EnableViewState = False
            control.Text = "FTP User:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpUser() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim control As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxFtpUser = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxFtpUser"
            control.ToolTip = "Specify the ftp login."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim control As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFtpPassword = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelFtpPassword"
            control.EnableViewState = False
            control.Text = "FTP Password:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim control As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxFtpPassword = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxFtpPassword"
            control.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            control.ToolTip = "Specify the ftp password."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxCaseSensitive() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim control As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxCaseSensitive = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxCaseSensitive"
            control.Checked = True
            control.Text = "File system is case sensitive"
            control.ToolTip = "Specifies if the FTP server's file system is case sensitive."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderUserControls() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim control As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderUserControls = control
            control.ID = "PlaceHolderUserControls"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim control As interface_base_usercontrols_recordinformation_ascx = New interface_base_usercontrols_recordinformation_ascx()
            Me.RecordInformation1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "RecordInformation1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewFileServerInformation() As Global.Telerik.Web.UI.RadPageView
            Dim control As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewFileServerInformation = control
            control.SkinID = "RadPageView"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "PageViewFileServerInformation"
            control.Selected = True
            Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpUserTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ftpPasswordLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpPasswordTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim caseSensitiveCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim userControlsPlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim recordInformation As interface_base_usercontrols_recordinformation_ascx
            Dim nameTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim nameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ftpIpLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpIpTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ftpIpValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ftpPortLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpPortTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ftpUserLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = control
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(596, 311, True))
            nameLabel = Me.__BuildControlLabelName()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            nameTextBox = Me.__BuildControlTextBoxName()
            parser.AddParsedSubObject(nameTextBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            nameValidator = Me.__BuildControlRequiredFieldValidatorName()
            parser.AddParsedSubObject(nameValidator)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            ftpIpLabel = Me.__BuildControlLabelFtpIp()
            parser.AddParsedSubObject(ftpIpLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            ftpIpTextBox = Me.__BuildControlTextBoxFtpIp()
            parser.AddParsedSubObject(ftpIpTextBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            ftpIpValidator = Me.__BuildControlRequiredFieldValidatorFtpIp()
            parser.AddParsedSubObject(ftpIpValidator)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            ftpPortLabel = Me.__BuildControlLabelFtpPort()
            parser.AddParsedSubObject(ftpPortLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            ftpPortTextBox = Me.__BuildControlNumericTextBoxFtpPort()
            parser.AddParsedSubObject(ftpPortTextBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
            ftpUserLabel = Me.__BuildControlLabelFtpUser()
            parser.AddParsedSubObject(ftpUserLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            ftpUserTextBox = Me.__BuildControlTextBoxFtpUser()
            parser.AddParsedSubObject(ftpUserTextBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
            ftpPasswordLabel = Me.__BuildControlLabelFtpPassword()
            parser.AddParsedSubObject(ftpPasswordLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            ftpPasswordTextBox = Me.__BuildControlTextBoxFtpPassword()
            parser.AddParsedSubObject(ftpPasswordTextBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">"))
            caseSensitiveCheckBox = Me.__BuildControlCheckBoxCaseSensitive()
            parser.AddParsedSubObject(caseSensitiveCheckBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            userControlsPlaceHolder = Me.__BuildControlPlaceHolderUserControls()
            parser.AddParsedSubObject(userControlsPlaceHolder)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            recordInformation = Me.__BuildControlRecordInformation1()
            parser.AddParsedSubObject(recordInformation)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageFileServerDetails() As Global.Telerik.Web.UI.RadMultiPage
            Dim control As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageFileServerDetails = control
            control.SkinID = "RadMultiPage"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RadMultiPageFileServerDetails"
            control.SelectedIndex = 0
            Dim pageView As Global.Telerik.Web.UI.RadPageView
            Dim parser As System.Web.UI.IParserAccessor = control
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            pageView = Me.__BuildControlPageViewFileServerInformation()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim control As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = control
            control.SkinID = "Panel"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "PanelContainer"
            control.IsHeaderContainer = True
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim tabToolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As System.Web.UI.IParserAccessor = control
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = Me.__BuildControlRadTabStripFileServerDetails()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            tabToolBar = Me.__BuildControlTabToolBar1()
            parser.AddParsedSubObject(tabToolBar)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            multiPage = Me.__BuildControlRadMultiPageFileServerDetails()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_fileserverdetails_ascx)
            __ctrl.DynamicTabsType = "FileServerDetails"
            __ctrl.DynamicTabsTabStrip = "RadTabStripFileServerDetails"
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(panel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
