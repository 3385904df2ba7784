Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_mailtemplatedetails_ascx
        Inherits Global.Web.Base.MailTemplateDetails

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/MailTemplateDetails.ascx"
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
        Private Function __BuildControlRadSpell1() As Global.Telerik.Web.UI.RadSpell
            Dim ctrl As New Global.Telerik.Web.UI.RadSpell()
            Me.RadSpell1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadSpell1"
            ctrl.SpellCheckProviderTypeName = "TCAdmin.SDK.Web.GoogleSpellCheckProvider, TCAdmin.SDK.Web"
            ctrl.ButtonType = Global.Telerik.Web.UI.ButtonType.PushButton
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabTemplate() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            Me.TabTemplate = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Mail Template"
            ctrl.PageViewID = "PageViewTemplate"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabTemplate")
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTabStripTabs(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabTemplate()
            __ctrl.Add(tab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripMailTemplate() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripMailTemplate = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripMailTemplate"
            ctrl.MultiPageID = "RadMultiPageTemplate"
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
        Private Function __BuildControlLabelTemplateName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTemplateName = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTemplateName"
            ctrl.EnableViewState = False
            ctrl.Text = "Template Name:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxTemplateName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxTemplateName = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxTemplateName"
            ctrl.MaxLength = 100
            ctrl.ToolTip = "The name used to identify the template."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorTemplateName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorTemplateName = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorTemplateName"
            ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxTemplateName"
            ctrl.ValidationGroup = "MailTemplate"
            ctrl.ErrorMessage = "The template's name is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnabled = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxEnabled"
            ctrl.Text = "Enable this template"
            ctrl.ToolTip = "Disable this template if you want to prevent it from being sent."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMailTemplate() As Global.ASP.interface_base_usercontrols_mailtemplate_ascx
            Dim ctrl As New Global.ASP.interface_base_usercontrols_mailtemplate_ascx()
            Me.MailTemplate = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "MailTemplate"
            ctrl.TemplateTitle = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecordInformation1() As Global.ASP.interface_base_usercontrols_recordinformation_ascx
            Dim ctrl As New Global.ASP.interface_base_usercontrols_recordinformation_ascx()
            Me.RecordInformation1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "RecordInformation1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTemplate() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewTemplate = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewTemplate"
            ctrl.Selected = True
            Dim labelTemplate As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxTemplate As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim validatorTemplate As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim mailTemplateControl As Global.ASP.interface_base_usercontrols_mailtemplate_ascx
            Dim recordInformation As Global.ASP.interface_base_usercontrols_recordinformation_ascx
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2046, 331, True))
            labelTemplate = Me.__BuildControlLabelTemplateName()
            parser.AddParsedSubObject(labelTemplate)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxTemplate = Me.__BuildControlTextBoxTemplateName()
            parser.AddParsedSubObject(textBoxTemplate)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            validatorTemplate = Me.__BuildControlRequiredFieldValidatorTemplateName()
            parser.AddParsedSubObject(validatorTemplate)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            checkBox = Me.__BuildControlCheckBoxEnabled()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            mailTemplateControl = Me.__BuildControlMailTemplate()
            parser.AddParsedSubObject(mailTemplateControl)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
            recordInformation = Me.__BuildControlRecordInformation1()
            parser.AddParsedSubObject(recordInformation)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTemplate2() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewTemplate2 = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewTemplate2"
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageTemplate() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageTemplate = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageTemplate"
            ctrl.SelectedIndex = 0
            Dim pageView As Global.Telerik.Web.UI.RadPageView
            Dim pageView2 As Global.Telerik.Web.UI.RadPageView
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            pageView = Me.__BuildControlPageViewTemplate()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            pageView2 = Me.__BuildControlPageViewTemplate2()
            parser.AddParsedSubObject(pageView2)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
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
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim toolBar As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            tabStrip = Me.__BuildControlRadTabStripMailTemplate()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            toolBar = Me.__BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""overflow:hidden;"">" & vbCrLf & "        "))
            multiPage = Me.__BuildControlRadMultiPageTemplate()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("    " & vbCrLf & "    </div>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_mailtemplatedetails_ascx)
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
            Dim spell As Global.Telerik.Web.UI.RadSpell
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
            spell = Me.__BuildControlRadSpell1()
            parser.AddParsedSubObject(spell)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
            panel = Me.__BuildControlPanelContainer()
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
