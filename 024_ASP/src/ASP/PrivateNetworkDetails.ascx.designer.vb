Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_privatenetworkdetails_ascx
    Inherits Global.Web.Base.PrivateNetworkDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/PrivateNetworkDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Dim result As System.Web.Profile.DefaultProfile = CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            Return result
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Dim result As Boolean = False
            Return result
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Dim result As global_asax = CType(Me.Context.ApplicationInstance, global_asax)
            Return result
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim control As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        RadAjaxManager1 = control
        control.ID = "RadAjaxManager1"
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabPrivateNetworkInfo() As Global.Telerik.Web.UI.RadTab
        Dim control As New Global.Telerik.Web.UI.RadTab()
        TabPrivateNetworkInfo = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.Text = "PrivateNetwork Settings"
        control.PageViewID = "PageViewPrivateNetworkInformation"
        CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabPrivateNetworkInfo")
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = __BuildControlTabPrivateNetworkInfo()
        __ctrl.Add(tab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripPrivateNetworkDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim control As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStripPrivateNetworkDetails = control
        control.SkinID = "RadTabStrip"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "RadTabStripPrivateNetworkDetails"
        control.MultiPageID = "RadMultiPagePrivateNetworkDetails"
        control.SelectedIndex = 0
        __BuildControl__control2(control.Tabs)
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim control As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "TabToolBar1"
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelName = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelName"
        control.Text = "Name:"
        control.EnableViewState = False
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxName = control
        control.SkinID = "TextBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "TextBoxName"
        control.ToolTip = "The private network's name."
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim control As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorName = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "RequiredFieldValidatorName"
        control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        control.ControlToValidate = "TextBoxName"
        control.ValidationGroup = "PrivateNetwork"
        control.ErrorMessage = "The private network's name is required."
        control.SetFocusOnError = True
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim control As New interface_base_usercontrols_recordinformation_ascx()
        RecordInformation1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "RecordInformation1"
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewPrivateNetworkInformation() As Global.Telerik.Web.UI.RadPageView
        Dim control As New Global.Telerik.Web.UI.RadPageView()
        PageViewPrivateNetworkInformation = control
        control.SkinID = "RadPageView"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "PageViewPrivateNetworkInformation"
        control.Selected = True
        Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim nameTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim nameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim recordInformation As interface_base_usercontrols_recordinformation_ascx
        Dim parser As System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(285, 311, True))
        nameLabel = __BuildControlLabelName()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        nameTextBox = __BuildControlTextBoxName()
        parser.AddParsedSubObject(nameTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        nameValidator = __BuildControlRequiredFieldValidatorName()
        parser.AddParsedSubObject(nameValidator)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        recordInformation = __BuildControlRecordInformation1()
        parser.AddParsedSubObject(recordInformation)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""SolneZa_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPagePrivateNetworkDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim control As New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPagePrivateNetworkDetails = control
        control.SkinID = "RadMultiPage"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "RadMultiPagePrivateNetworkDetails"
        control.SelectedIndex = 0
        Dim pageView As Global.Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageView = __BuildControlPageViewPrivateNetworkInformation()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim control As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = control
        control.SkinID = "Panel"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "PanelContainer"
        control.IsHeaderContainer = True
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        tabStrip = __BuildControlRadTabStripPrivateNetworkDetails()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        multiPage = __BuildControlRadMultiPagePrivateNetworkDetails()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_privatenetworkdetails_ascx)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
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
