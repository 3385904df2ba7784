Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the custom variable form (~/Interface/GameHosting/UserControls/GameCustomVariableDetails.ascx)
    ''' on the create and edit custom variable pages: a variable of the game of ?gameid= (?variableid=
    ''' to edit one), its value and options, and how the command line, scripts and forms use it. The
    ''' parent variable is one of the game's other variables.
    ''' </summary>
    Public Class GameCustomVariableDetails
        Inherits GameItemDetails(Of CustomVariable)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabCustomVariableInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabParameterOptions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripVariableDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelVariableName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVariableName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorVariableName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelDefaultValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDefaultValue As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxIsNumeric As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPreserveValue As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRPreserveValue As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxMaxMemory As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRMaxMemory As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelViewOrder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxViewOrder As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PanelVarInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewCustomVariableInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxCmdLineParameter As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisableSpace As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxScriptParameter As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSaveScriptValue As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxServerOwnerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxRequired As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelRequiredMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRequiredMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelItemType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListItemType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelParentVariable As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListParentVariable As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelParentVariableValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxParentVariableValue As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelItemLabel As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLabel As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderItemConfig As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelCustomCmdLineTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomCmdLineTemplate As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxSkipIfNotSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCmdLineViewOrder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxCmdLineViewOrder As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PlaceHolderDefaultVariableConfig As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelCmdLineOptions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewParameterOptions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCustomVariableDetails As Telerik.Web.UI.RadMultiPage

        Protected Overrides ReadOnly Property ItemIdParameter As String = "variableid"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameCustomVariables.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Variable"

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.DropDownListParentVariable.Items.Add(New System.Web.UI.WebControls.ListItem(String.Empty, String.Empty))
            Dim variableId As String = Me.Request.QueryString("variableid")
            For Each variable As CustomVariable In ObjectBase.GetList(Of CustomVariable)()
                If variable.GameId = Me.GameId AndAlso variable.Id.ToString() <> variableId Then Me.DropDownListParentVariable.Items.Add(variable.Name)
            Next
        End Sub

        Protected Overrides Sub ShowItem(item As CustomVariable)
            Me.TextBoxVariableName.Text = item.Name
            Me.TextBoxDefaultValue.Text = item.DefaultValue
            Me.CheckBoxIsNumeric.Checked = item.IsNumeric
            Me.CheckBoxPreserveValue.Checked = item.PreserveValue
            Me.CheckBoxMaxMemory.Checked = item.MaxMemory
            Me.NumericTextBoxViewOrder.Value = item.ViewOrder
            Me.CheckBoxCmdLineParameter.Checked = item.CmdLineParameter
            Me.CheckBoxDisableSpace.Checked = item.DisableSpace
            Me.CheckBoxScriptParameter.Checked = item.ScriptParameter
            Me.CheckBoxSaveScriptValue.Checked = item.SaveScriptValue
            Me.CheckBoxAdminAccess.Checked = item.AdminAccess
            Me.CheckBoxSubAdminAccess.Checked = item.SubAdminAccess
            Me.CheckBoxResellerAccess.Checked = item.ResellerAccess
            Me.CheckBoxUserAccess.Checked = item.UserAccess
            Me.CheckBoxServerOwnerAccess.Checked = item.ServerOwnerAccess
            Me.CheckBoxRequired.Checked = item.Required
            Me.TextBoxRequiredMessage.Text = item.RequiredMessage
            SelectValue(Me.DropDownListItemType, item.ItemType)
            SelectValue(Me.DropDownListParentVariable, item.ParentVariable)
            Me.TextBoxParentVariableValue.Text = item.ParentVariableValue
            Me.TextBoxLabel.Text = item.Label
            Me.TextBoxDescription.Text = item.Description
            Me.TextBoxCustomCmdLineTemplate.Text = item.CustomCmdLineTemplate
            Me.CheckBoxSkipIfNotSelected.Checked = item.SkipIfNotSelected
            Me.NumericTextBoxCmdLineViewOrder.Value = item.CmdLineViewOrder
        End Sub

        Protected Overrides Sub TakeItem(item As CustomVariable)
            item.Name = Me.TextBoxVariableName.Text.Trim()
            item.DefaultValue = Me.TextBoxDefaultValue.Text
            item.IsNumeric = Me.CheckBoxIsNumeric.Checked
            item.PreserveValue = Me.CheckBoxPreserveValue.Checked
            item.MaxMemory = Me.CheckBoxMaxMemory.Checked
            item.ViewOrder = WholeNumber(Me.NumericTextBoxViewOrder)
            item.CmdLineParameter = Me.CheckBoxCmdLineParameter.Checked
            item.DisableSpace = Me.CheckBoxDisableSpace.Checked
            item.ScriptParameter = Me.CheckBoxScriptParameter.Checked
            item.SaveScriptValue = Me.CheckBoxSaveScriptValue.Checked
            item.AdminAccess = Me.CheckBoxAdminAccess.Checked
            item.SubAdminAccess = Me.CheckBoxSubAdminAccess.Checked
            item.ResellerAccess = Me.CheckBoxResellerAccess.Checked
            item.UserAccess = Me.CheckBoxUserAccess.Checked
            item.ServerOwnerAccess = Me.CheckBoxServerOwnerAccess.Checked
            item.Required = Me.CheckBoxRequired.Checked
            item.RequiredMessage = Me.TextBoxRequiredMessage.Text
            item.ItemType = Me.DropDownListItemType.SelectedValue
            item.ParentVariable = Me.DropDownListParentVariable.SelectedValue
            item.ParentVariableValue = Me.TextBoxParentVariableValue.Text
            item.Label = Me.TextBoxLabel.Text
            item.Description = Me.TextBoxDescription.Text
            item.CustomCmdLineTemplate = Me.TextBoxCustomCmdLineTemplate.Text
            item.SkipIfNotSelected = Me.CheckBoxSkipIfNotSelected.Checked
            item.CmdLineViewOrder = WholeNumber(Me.NumericTextBoxCmdLineViewOrder)
        End Sub
    End Class
End Namespace
