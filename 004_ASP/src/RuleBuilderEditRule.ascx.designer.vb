Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_rulebuildereditrule_ascx
    Inherits Global.Web.GameHosting.RuleBuilderEditRule

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/RuleBuilderEditRule.ascx"
        If Not __initialized Then
            __initialized = True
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
    '''SupportAutoEvents property.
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRuleName() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelRuleName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRuleName"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Server Variable:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRuleName() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxRuleName = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxRuleName"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorRuleName() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorRuleName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorRuleName"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxRuleName"
        __ctrl.ValidationGroup = "Rules"
        __ctrl.ErrorMessage = "The rule name is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelOperator() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelOperator = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelOperator"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Operator:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "="
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "<>"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Text = ">"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Text = ">="
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "<"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As New System.Web.UI.WebControls.ListItem()
        __ctrl.Text = "<="
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim itemEqual As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control3()
        __ctrl.Add(itemEqual)
        Dim itemNotEqual As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control4()
        __ctrl.Add(itemNotEqual)
        Dim itemGreater As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control5()
        __ctrl.Add(itemGreater)
        Dim itemGreaterOrEqual As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control6()
        __ctrl.Add(itemGreaterOrEqual)
        Dim itemLess As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control7()
        __ctrl.Add(itemLess)
        Dim itemLessOrEqual As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control8()
        __ctrl.Add(itemLessOrEqual)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListOperator() As TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListOperator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListOperator"
        Me.__BuildControl__control2(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRuleValue() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelRuleValue = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRuleValue"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Value:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRuleValue() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxRuleValue = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxRuleValue"
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorRuleValue() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorRuleValue = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorRuleValue"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxRuleValue"
        __ctrl.ValidationGroup = "Rules"
        __ctrl.ErrorMessage = "The rule value is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSkipIfNull() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSkipIfNull = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSkipIfNull"
        __ctrl.Text = "Skip if value is null"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelActions() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelActions = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelActions"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Actions:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderActions() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderActions = __ctrl
        __ctrl.ID = "PlaceHolderActions"
        __ctrl.EnableTheming = False
        __ctrl.FlagColumns = 4
        __ctrl.ToolTip = "If the detected value matches the rule above, these actions will be taken."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelScript() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelScript = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelScript"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Scripts:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxScript() As TCAdmin.SDK.Web.UI.ListBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxScript = __ctrl
        __ctrl.SkinID = "ListBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        __ctrl.Rows = 8
        __ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        __ctrl.DataTextField = "DescriptionWithOperatingSystem"
        __ctrl.DataValueField = "ScriptId"
        __ctrl.ID = "ListBoxScript"
        __ctrl.ToolTip = "Scripts that are executed when the value matches the rule."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRuleDetectionUserTemplate() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelRuleDetectionUserTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelRuleDetectionUserTemplate"
        __ctrl.Text = "User Mail Template:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListRuleDetectionUserTemplate() As TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListRuleDetectionUserTemplate = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListRuleDetectionUserTemplate"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "UniqueKeyValue"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRuleDetectionAdminTemplate() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelRuleDetectionAdminTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelRuleDetectionAdminTemplate"
        __ctrl.Text = "Admin Mail Template:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListRuleDetectionAdminTemplate() As TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListRuleDetectionAdminTemplate = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListRuleDetectionAdminTemplate"
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "UniqueKeyValue"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonApply() As TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
        Me.ButtonApply = __ctrl
        __ctrl.SkinID = "OKButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonApply"
        __ctrl.Text = "Apply"
        __ctrl.CommandName = "Update"
        __ctrl.AvailableInDemoMode = True
        __ctrl.ValidationGroup = "Rules"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonDelete() As TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
        Me.ButtonDelete = __ctrl
        __ctrl.SkinID = "DeleteButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonDelete"
        __ctrl.Text = "Delete"
        __ctrl.CommandName = "Delete"
        __ctrl.AvailableInDemoMode = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonCancel() As TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
        Me.ButtonCancel = __ctrl
        __ctrl.SkinID = "CancelButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonCancel"
        __ctrl.Text = "Cancel"
        __ctrl.CommandName = "Cancel"
        __ctrl.AvailableInDemoMode = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_rulebuildereditrule_ascx)
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim ruleNameLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRuleName()
        __parser.AddParsedSubObject(ruleNameLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim ruleNameTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRuleName()
        __parser.AddParsedSubObject(ruleNameTextBox)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <div class=""Validator"">"))
        Dim ruleNameValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorRuleName()
        __parser.AddParsedSubObject(ruleNameValidator)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim operatorLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelOperator()
        __parser.AddParsedSubObject(operatorLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim operatorList As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListOperator()
        __parser.AddParsedSubObject(operatorList)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim ruleValueLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRuleValue()
        __parser.AddParsedSubObject(ruleValueLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim ruleValueTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRuleValue()
        __parser.AddParsedSubObject(ruleValueTextBox)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div class=""Validator"">"))
        Dim ruleValueValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorRuleValue()
        __parser.AddParsedSubObject(ruleValueValidator)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim skipIfNullCheckBox As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSkipIfNull()
        __parser.AddParsedSubObject(skipIfNullCheckBox)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim actionsLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelActions()
        __parser.AddParsedSubObject(actionsLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim actionsPlaceHolder As TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderActions()
        __parser.AddParsedSubObject(actionsPlaceHolder)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">"))
        Dim scriptLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelScript()
        __parser.AddParsedSubObject(scriptLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim scriptListBox As TCAdmin.SDK.Web.UI.ListBox = Me.__BuildControlListBoxScript()
        __parser.AddParsedSubObject(scriptListBox)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim userTemplateLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRuleDetectionUserTemplate()
        __parser.AddParsedSubObject(userTemplateLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim userTemplateList As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListRuleDetectionUserTemplate()
        __parser.AddParsedSubObject(userTemplateList)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim adminTemplateLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRuleDetectionAdminTemplate()
        __parser.AddParsedSubObject(adminTemplateLabel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim adminTemplateList As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListRuleDetectionAdminTemplate()
        __parser.AddParsedSubObject(adminTemplateList)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
        Dim applyButton As TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonApply()
        __parser.AddParsedSubObject(applyButton)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim deleteButton As TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonDelete()
        __parser.AddParsedSubObject(deleteButton)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim cancelButton As TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonCancel()
        __parser.AddParsedSubObject(cancelButton)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
