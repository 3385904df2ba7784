Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_userpackagedetails_ascx
    Inherits Global.Web.Base.UserPackageDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserPackageDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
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
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property
    
    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabServerIpInfo() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        Me.TabServerIpInfo = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "User Package"
        tab.PageViewID = "PageViewUserPackageInformation"
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServerIpInfo")
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabServerIpInfo()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripUserPackageDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripUserPackageDetails = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripUserPackageDetails"
        tabStrip.MultiPageID = "RadMultiPageUserPackageDetails"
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
    Private Function __BuildControlLabelPackage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPackage = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelPackage"
        label.Text = "Package:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListPackage = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListPackage"
        dropDown.DataTextField = "Name"
        dropDown.DataValueField = "PackageId"
        dropDown.ToolTip = "The package that is assigned to this user."
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStatus = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelStatus"
        label.Text = "Status:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListStatus() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListStatus = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListStatus"
        dropDown.EnumType = "TCAdmin.SDK.Resources.Objects.PackageStatus"
        dropDown.EnumAssembly = "TCAdmin.SDK"
        dropDown.ToolTip = "This package's status."
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBillingId = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelBillingId"
        label.Text = "Billing Id:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxBillingId() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxBillingId = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxBillingId"
        textBox.MaxLength = 25
        textBox.ToolTip = "The package's id in your billing software."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBillingStatus = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelBillingStatus"
        label.Text = "Billing Status:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBillingStatus() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListBillingStatus = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListBillingStatus"
        dropDown.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
        dropDown.EnumAssembly = "TCAdmin.SDK"
        dropDown.ToolTip = "The package's status in your billing software."
        Return dropDown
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
    Private Function __BuildControlPageViewUserPackageInformation() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewUserPackageInformation = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewUserPackageInformation"
        pageView.Selected = True
        Dim labelPackageCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownPackageCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim labelStatusCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownStatusCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim labelBillingIdCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxBillingIdCtrl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelBillingStatusCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownBillingStatusCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim recordInfoCtrl As interface_base_usercontrols_recordinformation_ascx
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 311, True))
        labelPackageCtrl = Me.__BuildControlLabelPackage()
        parser.AddParsedSubObject(labelPackageCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        dropDownPackageCtrl = Me.__BuildControlDropDownListPackage()
        parser.AddParsedSubObject(dropDownPackageCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelStatusCtrl = Me.__BuildControlLabelStatus()
        parser.AddParsedSubObject(labelStatusCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        dropDownStatusCtrl = Me.__BuildControlDropDownListStatus()
        parser.AddParsedSubObject(dropDownStatusCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelBillingIdCtrl = Me.__BuildControlLabelBillingId()
        parser.AddParsedSubObject(labelBillingIdCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxBillingIdCtrl = Me.__BuildControlTextBoxBillingId()
        parser.AddParsedSubObject(textBoxBillingIdCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelBillingStatusCtrl = Me.__BuildControlLabelBillingStatus()
        parser.AddParsedSubObject(labelBillingStatusCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        dropDownBillingStatusCtrl = Me.__BuildControlDropDownListBillingStatus()
        parser.AddParsedSubObject(dropDownBillingStatusCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        recordInfoCtrl = Me.__BuildControlRecordInformation1()
        parser.AddParsedSubObject(recordInfoCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageUserPackageDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageUserPackageDetails = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageUserPackageDetails"
        multiPage.SelectedIndex = 0
        Dim pageView As Global.Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageView = Me.__BuildControlPageViewUserPackageInformation()
        parser.AddParsedSubObject(pageView)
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
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        tabStrip = Me.__BuildControlRadTabStripUserPackageDetails()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        multiPage = Me.__BuildControlRadMultiPageUserPackageDetails()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_userpackagedetails_ascx)
        __ctrl.DynamicTabsType = "UserPackageDetails"
        __ctrl.DynamicTabsTabStrip = "RadTabStripUserPackageDetails"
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
