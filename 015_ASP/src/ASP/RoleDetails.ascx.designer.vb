Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP

<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_roledetails_ascx
    Inherits Global.Web.Base.RoleDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/RoleDetails.ascx"
        If Not interface_base_usercontrols_roledetails_ascx.__initialized Then
            interface_base_usercontrols_roledetails_ascx.__stringResource = Me.ReadStringResource()
            interface_base_usercontrols_roledetails_ascx.__initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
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
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadTabStripRoleDetails"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageRoleDetails"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control6()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadTabStripRoleDetails"
        Me.__BuildControl__control4(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadTabStripRoleDetails"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageRoleDetails"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control9()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CheckBoxIsSubAdminRole"
        Me.__BuildControl__control8(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy
        __ctrl = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Me.__BuildControl__control2(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabRoleInfo() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabRoleInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabRoleInfo")
        __ctrl.Text = "Role Settings"
        __ctrl.PageViewID = "PageViewRoleInformation"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabResellerOptions() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabResellerOptions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabResellerOptions")
        __ctrl.Text = "Reseller Options"
        __ctrl.PageViewID = "PageViewResellerOptions"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabRoleMembers() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabRoleMembers = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabRoleMembers")
        __ctrl.Text = "Members"
        __ctrl.PageViewID = "PageViewRoleMembers"
        __ctrl.Visible = False
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabRoleInfo()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabResellerOptions()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabRoleMembers()
        __ctrl.Add(__ctrl3)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripRoleDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripRoleDetails = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripRoleDetails"
        __ctrl.MultiPageID = "RadMultiPageRoleDetails"
        __ctrl.SelectedIndex = 0
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control11(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx
        __ctrl = New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRoleOwnerId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRoleOwnerId = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRoleOwnerId"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Role Owner:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __ctrl1 = Me.__BuildControlLabelRoleOwnerId()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRoleOwnerIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRoleOwnerIdDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRoleOwnerIdDisplay"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkOwnerIdDisplay() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        __ctrl = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkOwnerIdDisplay = __ctrl
        __ctrl.SkinID = "HyperLink"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkOwnerIdDisplay"
        __ctrl.Visible = False
        __ctrl.ToolTip = "This roles's parent. The parent user has full control over its roles."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __ctrl1 = Me.__BuildControlLabelRoleOwnerIdDisplay()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __ctrl2 = Me.__BuildControlHyperLinkOwnerIdDisplay()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control14()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTROwnerInfo() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TROwnerInfo = __ctrl
        __ctrl.ID = "TROwnerInfo"
        Me.__BuildControl__control12(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRoleName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRoleName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRoleName"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Role Name:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRoleName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxRoleName = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxRoleName"
        __ctrl.MaxLength = 100
        __ctrl.ToolTip = "The name used to identify this role."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorRoleName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorRoleName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorRoleName"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxRoleName"
        __ctrl.ValidationGroup = "Role"
        __ctrl.ErrorMessage = "The role's name is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxIsSubAdminRole() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxIsSubAdminRole = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxIsSubAdminRole"
        __ctrl.AutoPostBack = True
        __ctrl.Text = "Role for sub administrators"
        __ctrl.ToolTip = "Specify if this role will be for sub administrators. Sub administrators can have access to the owner's objects depending on the permissions selected below."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __ctrl1 = Me.__BuildControlCheckBoxIsSubAdminRole()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRIsSubAdminRole() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRIsSubAdminRole = __ctrl
        __ctrl.ID = "TRIsSubAdminRole"
        Me.__BuildControl__control15(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRoleEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxRoleEnabled = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxRoleEnabled"
        __ctrl.Text = "Enabled"
        __ctrl.ToolTip = "Enable or disable this role. The users assigned to this role will not be able to log in it is disabled."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPermissions() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPermissions = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPermissions"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Permissions:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTreeViewPermissions() As Global.Telerik.Web.UI.RadTreeView
        Dim __ctrl As Global.Telerik.Web.UI.RadTreeView
        __ctrl = New Global.Telerik.Web.UI.RadTreeView()
        Me.RadTreeViewPermissions = __ctrl
        __ctrl.SkinID = "RadTreeView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTreeViewPermissions"
        __ctrl.CheckBoxes = True
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AfterClientCheck", "AfterCheck")
        __ctrl.CheckChildNodes = True
        __ctrl.ToolTip = "The permissions that the users assigned to this role will have."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As interface_base_usercontrols_recordinformation_ascx
        __ctrl = New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewRoleInformation() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewRoleInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewRoleInformation"
        __ctrl.Selected = True
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl8 As Global.Telerik.Web.UI.RadTreeView
        Dim __ctrl9 As interface_base_usercontrols_recordinformation_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        __ctrl1 = Me.__BuildControlTROwnerInfo()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        __ctrl2 = Me.__BuildControlLabelRoleName()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __ctrl3 = Me.__BuildControlTextBoxRoleName()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        __ctrl4 = Me.__BuildControlRequiredFieldValidatorRoleName()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        __ctrl5 = Me.__BuildControlTRIsSubAdminRole()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __ctrl6 = Me.__BuildControlCheckBoxRoleEnabled()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">" & vbCrLf & "                        "))
        __ctrl7 = Me.__BuildControlLabelPermissions()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        __ctrl8 = Me.__BuildControlRadTreeViewPermissions()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        __ctrl9 = Me.__BuildControlRecordInformation1()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelThemeLimit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelThemeLimit = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelThemeLimit"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Theme Limit:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxThemeLimit() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxThemeLimit = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxThemeLimit"
        __ctrl.ToolTip = "The maximum number of themes the reseller can have."
        __ctrl.Value = New Global.System.Nullable(Of Double)(1.0R)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewResellerOptions() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewResellerOptions = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewResellerOptions"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4740, 279, True))
        __ctrl1 = Me.__BuildControlLabelThemeLimit()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl2 = Me.__BuildControlNumericTextBoxThemeLimit()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridMembers() As interface_base_usercontrols_users_ascx
        Dim __ctrl As interface_base_usercontrols_users_ascx
        __ctrl = New interface_base_usercontrols_users_ascx()
        Me.GridMembers = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridMembers"
        __ctrl.AlwaysShowMessage = False
        __ctrl.EnableGridSettings = False
        __ctrl.CanAddNew = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewRoleMembers() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewRoleMembers = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewRoleMembers"
        Dim __ctrl1 As interface_base_usercontrols_users_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl1 = Me.__BuildControlGridMembers()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageRoleDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageRoleDetails = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageRoleDetails"
        __ctrl.SelectedIndex = 0
        Dim __ctrl1, __ctrl2, __ctrl3 As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl1 = Me.__BuildControlPageViewRoleInformation()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl2 = Me.__BuildControlPageViewResellerOptions()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl3 = Me.__BuildControlPageViewRoleMembers()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl2 As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        __ctrl1 = Me.__BuildControlRadTabStripRoleDetails()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl2 = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        __ctrl3 = Me.__BuildControlRadMultiPageRoleDetails()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_roledetails_ascx)
        __ctrl.DynamicTabsType = "RoleDetails"
        __ctrl.DynamicTabsTabStrip = "RadTabStripRoleDetails"
        Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5019, 947, True))
        __ctrl2 = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(interface_base_usercontrols_roledetails_ascx.__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
