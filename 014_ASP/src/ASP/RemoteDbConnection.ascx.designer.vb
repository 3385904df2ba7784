Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_remotedbconnection_ascx
        Inherits Global.Web.Base.RemoteDbConnection1

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/RemoteDbConnection.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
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
        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            Me.RadAjaxManager1 = ctrl
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabRemoteDbInfo() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabRemoteDbInfo = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.PageViewID = "PageViewRemoteDbConnection"
            ctrl.Text = "General Settings"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabRemoteDbInfo")
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTabStripTabs(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabRemoteDbInfo()
            __ctrl.Add(tab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripRemoteDbConnection() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripRemoteDbConnection = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripRemoteDbConnection"
            ctrl.MultiPageID = "RadMultiPageRemoteDbConnection"
            ctrl.SelectedIndex = 0
            Me.__BuildControlTabStripTabs(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnable() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnable = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Checked = True
            ctrl.ID = "CheckBoxEnable"
            ctrl.Text = "Enabled"
            ctrl.ToolTip = "Enable or disable remote database connections."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelServer = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelServer"
            ctrl.Text = "Server:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxServer() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxServer = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxServer"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidatorServer() As Global.System.Web.UI.WebControls.CustomValidator
            Dim ctrl As New Global.System.Web.UI.WebControls.CustomValidator()
            Me.CustomValidatorServer = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CustomValidatorServer"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxServer"
            ctrl.ValidationGroup = "DBConnection"
            ctrl.ErrorMessage = "The database server is required."
            ctrl.SetFocusOnError = True
            ctrl.ClientValidationFunction = "ValidateDbConnectionValue"
            ctrl.ValidateEmptyText = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelUser() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelUser = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelUser"
            ctrl.Text = "User:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxUser() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxUser = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxUser"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidatorUser() As Global.System.Web.UI.WebControls.CustomValidator
            Dim ctrl As New Global.System.Web.UI.WebControls.CustomValidator()
            Me.CustomValidatorUser = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CustomValidatorUser"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxUser"
            ctrl.ValidationGroup = "DBConnection"
            ctrl.ErrorMessage = "The database user is required."
            ctrl.SetFocusOnError = True
            ctrl.ClientValidationFunction = "ValidateDbConnectionValue"
            ctrl.ValidateEmptyText = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelPassword = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPassword"
            ctrl.Text = "Password:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxPassword = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxPassword"
            ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidatorPassword() As Global.System.Web.UI.WebControls.CustomValidator
            Dim ctrl As New Global.System.Web.UI.WebControls.CustomValidator()
            Me.CustomValidatorPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CustomValidatorPassword"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxPassword"
            ctrl.ValidationGroup = "DBConnection"
            ctrl.ErrorMessage = "The database password is required."
            ctrl.SetFocusOnError = True
            ctrl.ClientValidationFunction = "ValidateDbConnectionValue"
            ctrl.ValidateEmptyText = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabase() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabase = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDatabase"
            ctrl.Text = "Database:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabase() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabase = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxDatabase"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidatorDatabase() As Global.System.Web.UI.WebControls.CustomValidator
            Dim ctrl As New Global.System.Web.UI.WebControls.CustomValidator()
            Me.CustomValidatorDatabase = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CustomValidatorDatabase"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxDatabase"
            ctrl.ValidationGroup = "DBConnection"
            ctrl.ErrorMessage = "The database is required."
            ctrl.SetFocusOnError = True
            ctrl.ClientValidationFunction = "ValidateDbConnectionValue"
            ctrl.ValidateEmptyText = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelAdditionalParamenters() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelAdditionalParamenters = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelAdditionalParamenters"
            ctrl.Text = "Additional Parameters:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxAdditionalParameters() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxAdditionalParameters = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxAdditionalParameters"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewRemoteDbConnection() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewRemoteDbConnection = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewRemoteDbConnection"
            ctrl.Selected = True
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <table cellpadding=""0"" cellspacing=""0"" class=""TCAdmin_Form"" width=""100%"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnable())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlLabelServer())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlTextBoxServer())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            parser.AddParsedSubObject(Me.__BuildControlCustomValidatorServer())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlLabelUser())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlTextBoxUser())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            parser.AddParsedSubObject(Me.__BuildControlCustomValidatorUser())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlLabelPassword())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlTextBoxPassword())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            parser.AddParsedSubObject(Me.__BuildControlCustomValidatorPassword())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlLabelDatabase())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabase())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            parser.AddParsedSubObject(Me.__BuildControlCustomValidatorDatabase())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlLabelAdditionalParamenters())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            parser.AddParsedSubObject(Me.__BuildControlTextBoxAdditionalParameters())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageRemoteDbConnection() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageRemoteDbConnection = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageRemoteDbConnection"
            ctrl.SelectedIndex = 0
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlPageViewRemoteDbConnection())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            parser.AddParsedSubObject(Me.__BuildControlRadTabStripRemoteDbConnection())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            parser.AddParsedSubObject(Me.__BuildControlRadMultiPageRemoteDbConnection())
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_remotedbconnection_ascx)
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
            ' The script block holds a code expression, so the control renders its children and the script itself.
            __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf)
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ValidateDbConnectionValue(sender, args) {" & vbCrLf & "        args.IsValid = false;" & vbCrLf & vbCrLf & "        var cbx = $get(""")
            __w.Write(CheckBoxEnable.ClientID)
            __w.Write(""");" & vbCrLf & "        if (!cbx.checked || args.Value != """") {" & vbCrLf & "            args.IsValid = true;" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & "</script>")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
