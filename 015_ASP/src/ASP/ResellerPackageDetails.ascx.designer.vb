Option Strict On
Option Explicit On

Namespace ASP
''' <summary>
''' Compiled control of ~/Interface/Base/UserControls/ResellerPackageDetails.ascx, written from its
''' markup (the first commit holds the markup only): the reseller package form, its name, mail
''' template and enabled flag under one tab, with the tab tool bar and the record information.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_resellerpackagedetails_ascx
    Inherits Global.Web.Base.ResellerPackageDetails

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ResellerPackageDetails.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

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

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim proxy As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = proxy
        proxy.ID = "RadAjaxManager1"
        Return proxy
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabPackageInfo() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        Me.TabPackageInfo = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabPackageInfo")
        tab.Text = "Package Information"
        tab.PageViewID = "PageViewPackageDetails"
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabPackageInfo()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripPackageDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripPackageDetails = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripPackageDetails"
        tabStrip.MultiPageID = "RadMultiPagePackageDetails"
        tabStrip.SelectedIndex = 0
        Me.__BuildControl__control2(tabStrip.Tabs)
        Return tabStrip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelName = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelName"
        label.Text = "Name:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxName = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxName"
        textBox.ToolTip = "The name used to identify this package."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim validator As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorName = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RequiredFieldValidatorName"
        validator.ControlToValidate = "TextBoxName"
        validator.ValidationGroup = "Package"
        validator.ErrorMessage = "The package's name is required."
        validator.SetFocusOnError = True
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMailTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMailTemplate = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelMailTemplate"
        label.Text = "Mail Template:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMailTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListMailTemplate = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListMailTemplate"
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnabled = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxEnabled"
        checkBox.Checked = True
        checkBox.Text = "Enabled"
        checkBox.ToolTip = "Enable this package to make it available."
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim recordInfo As New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = recordInfo
        recordInfo.InitializeAsUserControl(Me.Page)
        recordInfo.ID = "RecordInformation1"
        Return recordInfo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewPackageDetails() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewPackageDetails = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewPackageDetails"
        pageView.Selected = True
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <table class=""CommonFormField"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelName())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlTextBoxName())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidatorName())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelMailTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListMailTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnabled())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlRecordInformation1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPagePackageDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPagePackageDetails = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPagePackageDetails"
        multiPage.SelectedIndex = 0
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewPackageDetails())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadTabStripPackageDetails())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPagePackageDetails())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_resellerpackagedetails_ascx)
        __ctrl.DynamicTabsType = "PackageDetails"
        __ctrl.DynamicTabsTabStrip = "RadTabStripPackageDetails"
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
