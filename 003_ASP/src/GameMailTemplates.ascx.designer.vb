Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_usercontrols_gamemailtemplates_ascx
        Inherits Global.Web.GameHosting.GameMailTemplates1

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameMailTemplates.ascx"
            If (interface_gamehosting_usercontrols_gamemailtemplates_ascx.__initialized = false) Then
                interface_gamehosting_usercontrols_gamemailtemplates_ascx.__stringResource = Me.ReadStringResource
                interface_gamehosting_usercontrols_gamemailtemplates_ascx.__initialized = true
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
            End Get
        End Property

        '''<summary>
        '''Gets a value indicating whether the page should automatically wire up event handlers.
        '''</summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return false
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance,global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadSpell1() As Global.Telerik.Web.UI.RadSpell
            Dim __ctrl As Global.Telerik.Web.UI.RadSpell
            __ctrl = New Global.Telerik.Web.UI.RadSpell
            Me.RadSpell1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadSpell1"
            __ctrl.SpellCheckProviderTypeName = "TCAdmin.SDK.Web.GoogleSpellCheckProvider, TCAdmin.SDK.Web"
            __ctrl.ButtonType = CType(0, Global.Telerik.Web.UI.ButtonType)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTabInstallTemplate() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As Global.Telerik.Web.UI.RadTab
            __ctrl = New Global.Telerik.Web.UI.RadTab
            Me.TabInstallTemplate = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Install Template"
            __ctrl.PageViewID = "PageViewInstallTemplate"
            CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabInstallTemplate")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTabReinstallTemplate() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As Global.Telerik.Web.UI.RadTab
            __ctrl = New Global.Telerik.Web.UI.RadTab
            Me.TabReinstallTemplate = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Reinstall Template"
            __ctrl.PageViewID = "PageViewReinstallTemplate"
            CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabReinstallTemplate")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim __ctrl1 As Global.Telerik.Web.UI.RadTab
            __ctrl1 = Me.__BuildControlTabInstallTemplate
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.Telerik.Web.UI.RadTab
            __ctrl2 = Me.__BuildControlTabReinstallTemplate
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadTabStripMailTemplates() As Global.Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
            __ctrl = New Global.Telerik.Web.UI.RadTabStrip
            Me.RadTabStripMailTemplates = __ctrl
            __ctrl.SkinID = "RadTabStrip"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadTabStripMailTemplates"
            __ctrl.MultiPageID = "RadMultiPageTemplates"
            __ctrl.SelectedIndex = 0
            __ctrl.ValidationGroup = "MailTemplate"
            Me.__BuildControl__control2(__ctrl.Tabs)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx
            __ctrl = New interface_base_usercontrols_tabtoolbar_ascx
            Me.TabToolBar1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlCheckBoxEnableCustomInstallTemplate() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
            Me.CheckBoxEnableCustomInstallTemplate = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxEnableCustomInstallTemplate"
            __ctrl.Text = "Enable this custom install template"
            __ctrl.ToolTip = "Enable this game's custom install email template. If disabled, the new game serve"& _ 
                "r email template under <b>System > General Settings > Mail Server and Templates<"& _ 
                "/b> will be sent."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMailTemplateUserInstall() As interface_base_usercontrols_mailtemplate_ascx
            Dim __ctrl As interface_base_usercontrols_mailtemplate_ascx
            __ctrl = New interface_base_usercontrols_mailtemplate_ascx
            Me.MailTemplateUserInstall = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "MailTemplateUserInstall"
            __ctrl.TemplateTitle = "User Template"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMailTemplateAdminInstall() As interface_base_usercontrols_mailtemplate_ascx
            Dim __ctrl As interface_base_usercontrols_mailtemplate_ascx
            __ctrl = New interface_base_usercontrols_mailtemplate_ascx
            Me.MailTemplateAdminInstall = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "MailTemplateAdminInstall"
            __ctrl.TemplateTitle = "Admin Template"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim __ctrl As interface_base_usercontrols_recordinformation_ascx
            __ctrl = New interface_base_usercontrols_recordinformation_ascx
            Me.RecordInformation1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "RecordInformation1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPageViewInstallTemplate() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView
            __ctrl = New Global.Telerik.Web.UI.RadPageView
            Me.PageViewInstallTemplate = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewInstallTemplate"
            __ctrl.Selected = true
            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2529, 361, true))
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl1 = Me.__BuildControlCheckBoxEnableCustomInstallTemplate
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl2 As interface_base_usercontrols_mailtemplate_ascx
            __ctrl2 = Me.__BuildControlMailTemplateUserInstall
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl3 As interface_base_usercontrols_mailtemplate_ascx
            __ctrl3 = Me.__BuildControlMailTemplateAdminInstall
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl4 As interface_base_usercontrols_recordinformation_ascx
            __ctrl4 = Me.__BuildControlRecordInformation1
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <td class=""TCAdmin_VerticalSpac"& _ 
                    "er"" colspan=""2"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </"& _ 
                    "tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlCheckBoxEnableCustomReinstallTemplate() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
            Me.CheckBoxEnableCustomReinstallTemplate = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxEnableCustomReinstallTemplate"
            __ctrl.Text = "Enable this custom reinstall template"
            __ctrl.ToolTip = "Enable this game's custom reinstall email template. If disabled, the game server "& _ 
                "reinstalled email template under <b>System Settings > Mail Server and Templates</"& _ 
                "b> will be sent."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMailTemplateUserReinstall() As interface_base_usercontrols_mailtemplate_ascx
            Dim __ctrl As interface_base_usercontrols_mailtemplate_ascx
            __ctrl = New interface_base_usercontrols_mailtemplate_ascx
            Me.MailTemplateUserReinstall = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "MailTemplateUserReinstall"
            __ctrl.TemplateTitle = "User Template"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMailTemplateAdminReinstall() As interface_base_usercontrols_mailtemplate_ascx
            Dim __ctrl As interface_base_usercontrols_mailtemplate_ascx
            __ctrl = New interface_base_usercontrols_mailtemplate_ascx
            Me.MailTemplateAdminReinstall = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "MailTemplateAdminReinstall"
            __ctrl.TemplateTitle = "Admin Template"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPageViewReinstallTemplate() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView
            __ctrl = New Global.Telerik.Web.UI.RadPageView
            Me.PageViewReinstallTemplate = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewReinstallTemplate"
            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2890, 361, true))
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl1 = Me.__BuildControlCheckBoxEnableCustomReinstallTemplate
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl2 As interface_base_usercontrols_mailtemplate_ascx
            __ctrl2 = Me.__BuildControlMailTemplateUserReinstall
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl3 As interface_base_usercontrols_mailtemplate_ascx
            __ctrl3 = Me.__BuildControlMailTemplateAdminReinstall
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <td class=""TCAdmin_VerticalSpac"& _ 
                    "er"" colspan=""2"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </"& _ 
                    "tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadMultiPageTemplates() As Global.Telerik.Web.UI.RadMultiPage
            Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
            __ctrl = New Global.Telerik.Web.UI.RadMultiPage
            Me.RadMultiPageTemplates = __ctrl
            __ctrl.SkinID = "RadMultiPage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadMultiPageTemplates"
            __ctrl.SelectedIndex = 0
            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView
            __ctrl1 = Me.__BuildControlPageViewInstallTemplate
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView
            __ctrl2 = Me.__BuildControlPageViewReinstallTemplate
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelContainer = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = true
            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip
            __ctrl1 = Me.__BuildControlRadTabStripMailTemplates
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl2 As interface_base_usercontrols_tabtoolbar_ascx
            __ctrl2 = Me.__BuildControlTabToolBar1
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div style=""overflow"& _ 
                    ":hidden;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
            Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage
            __ctrl3 = Me.__BuildControlRadMultiPageTemplates
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamemailtemplates_ascx)
            Dim __ctrl1 As Global.Telerik.Web.UI.RadSpell
            __ctrl1 = Me.__BuildControlRadSpell1
            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
            Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Panel
            __ctrl2 = Me.__BuildControlPanelContainer
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize
            Me.SetStringResourcePointer(interface_gamehosting_usercontrols_gamemailtemplates_ascx.__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
