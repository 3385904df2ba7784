Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_support_usercontrols_supportcategorydetails_ascx
    Inherits Global.Web.Support.SupportCategoryDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Support/UserControls/SupportCategoryDetails.ascx"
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
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCategoryName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCategoryName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCategoryName"
        ctrl.EnableViewState = False
        ctrl.Text = "Department Name:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCategoryName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCategoryName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxCategoryName"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorCategoryName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorCategoryName = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorCategoryName"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxCategoryName"
        ctrl.ValidationGroup = "Category"
        ctrl.ErrorMessage = "The category name is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSubAdminAccess = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSubAdminAccess"
        ctrl.EnableViewState = False
        ctrl.Text = "Sub Admin Access:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.ListBox = New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxSubAdminAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.ID = "ListBoxSubAdminAccess"
        ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.Rows = 8
        ctrl.ToolTip = "Select the sub admins that have access to this department."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonApply() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonApply = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonApply"
        ctrl.Text = "Apply"
        ctrl.CommandName = "Update"
        ctrl.AvailableInDemoMode = True
        ctrl.ValidationGroup = "Category"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonDelete = ctrl
        ctrl.SkinID = "DeleteButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonDelete"
        ctrl.Text = "Delete"
        ctrl.CommandName = "Delete"
        ctrl.AvailableInDemoMode = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonCancel = ctrl
        ctrl.SkinID = "CancelButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonCancel"
        ctrl.Text = "Cancel"
        ctrl.CommandName = "Cancel"
        ctrl.AvailableInDemoMode = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_support_usercontrols_supportcategorydetails_ascx)
        Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim nameTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim nameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim accessLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim accessListBox As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim applyButton, deleteButton, cancelButton As Global.TCAdmin.SDK.Web.UI.Button
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        nameLabel = Me.__BuildControlLabelCategoryName()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        nameTextBox = Me.__BuildControlTextBoxCategoryName()
        parser.AddParsedSubObject(nameTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div class=""Validator"">"))
        nameValidator = Me.__BuildControlRequiredFieldValidatorCategoryName()
        parser.AddParsedSubObject(nameValidator)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">"))
        accessLabel = Me.__BuildControlLabelSubAdminAccess()
        parser.AddParsedSubObject(accessLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        accessListBox = Me.__BuildControlListBoxSubAdminAccess()
        parser.AddParsedSubObject(accessListBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
        applyButton = Me.__BuildControlButtonApply()
        parser.AddParsedSubObject(applyButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        deleteButton = Me.__BuildControlButtonDelete()
        parser.AddParsedSubObject(deleteButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        cancelButton = Me.__BuildControlButtonCancel()
        parser.AddParsedSubObject(cancelButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
