Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Resources.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the script form (~/Interface/GameHosting/UserControls/GameScriptDetails.ascx) on
    ''' the create and edit script pages: a script of the game of ?gameid= (?scriptid= to edit one),
    ''' the system and engine it runs on, the event that runs it, who may run it, and its text. A
    ''' script run on a user's request (a custom action) also has the name, icon and prompt the user
    ''' sees.
    ''' </summary>
    Public Class GameScriptDetails
        Inherits GameItemDetails(Of GameScript)

        Protected WithEvents TabGameScript As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripConfigFileDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelOperatngStem As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownOperatingSystem As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorDescription As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelScriptEngine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListScriptEngines As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelExecutionOrder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxExecutionOrder As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelEvent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServiceEvent As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxIgnoreExecutionErrors As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckboxAllowScheduling As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckboxSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckboxPromptVariables As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckboxResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckboxStopService As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckboxUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckboxServerOwnerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelImageUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxImageUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorIconUrl As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelOutputFilters As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxOutputFilters As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderCustomIcon As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderCustomEvent As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents CheckBoxExecuteAsServiceUser As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCustomPrompt As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomPrompt As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PanelHeader As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CodeEditor1 As TCAdmin.SDK.Web.UI.CodeEditor
        Protected WithEvents PageViewGameScript As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageGameScriptDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The engines a script can be written for.</summary>
        Public Shared ReadOnly ScriptEngines As String() = {"Batch", "Shell", "IronPython", "VBScript"}

        Protected Overrides ReadOnly Property ItemIdParameter As String = "scriptid"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameScripts.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Script"

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            For Each engine As String In ScriptEngines
                Me.DropDownListScriptEngines.Items.Add(engine)
            Next
        End Sub

        Protected Overrides Sub ShowItem(item As GameScript)
            SelectValue(Me.DropDownOperatingSystem, item.OperatingSystem)
            Me.TextBoxDescription.Text = item.Description
            SelectValue(Me.DropDownListScriptEngines, item.ScriptEngine)
            Me.NumericTextBoxExecutionOrder.Value = item.ExecutionOrder
            SelectValue(Me.DropDownListServiceEvent, CInt(item.ServiceEvent))
            Me.CheckBoxIgnoreExecutionErrors.Checked = item.IgnoreExecutionErrors
            Me.CheckboxAllowScheduling.Checked = item.AllowScheduling
            Me.CheckboxSubAdminAccess.Checked = item.SubAdminAccess
            Me.CheckboxPromptVariables.Checked = item.PromptVariables
            Me.CheckboxResellerAccess.Checked = item.ResellerAccess
            Me.CheckboxStopService.Checked = item.StopService
            Me.CheckboxUserAccess.Checked = item.UserAccess
            Me.TextBoxName.Text = item.Name
            Me.CheckboxServerOwnerAccess.Checked = item.ServerOwnerAccess
            Me.TextBoxImageUrl.Text = item.ImageUrl
            Me.TextBoxOutputFilters.Text = item.OutputFilters
            Me.CheckBoxExecuteAsServiceUser.Checked = item.ExecuteAsServiceUser
            Me.TextBoxCustomPrompt.Text = item.CustomPrompt
            Me.CodeEditor1.Text = item.ScriptContents
        End Sub

        Protected Overrides Sub TakeItem(item As GameScript)
            item.OperatingSystem = CInt(Me.DropDownOperatingSystem.SelectedValue)
            item.Description = Me.TextBoxDescription.Text.Trim()
            item.ScriptEngine = Me.DropDownListScriptEngines.SelectedValue
            item.ExecutionOrder = WholeNumber(Me.NumericTextBoxExecutionOrder)
            item.ServiceEvent = CType(CInt(Me.DropDownListServiceEvent.SelectedValue), ServiceEvent)
            item.IgnoreExecutionErrors = Me.CheckBoxIgnoreExecutionErrors.Checked
            item.AllowScheduling = Me.CheckboxAllowScheduling.Checked
            item.SubAdminAccess = Me.CheckboxSubAdminAccess.Checked
            item.PromptVariables = Me.CheckboxPromptVariables.Checked
            item.ResellerAccess = Me.CheckboxResellerAccess.Checked
            item.StopService = Me.CheckboxStopService.Checked
            item.UserAccess = Me.CheckboxUserAccess.Checked
            item.Name = Me.TextBoxName.Text
            item.ServerOwnerAccess = Me.CheckboxServerOwnerAccess.Checked
            item.ImageUrl = Me.TextBoxImageUrl.Text
            item.OutputFilters = Me.TextBoxOutputFilters.Text
            item.ExecuteAsServiceUser = Me.CheckBoxExecuteAsServiceUser.Checked
            item.CustomPrompt = Me.TextBoxCustomPrompt.Text
            item.ScriptContents = Me.CodeEditor1.Text
        End Sub

        ''' <summary>The name, icon and prompt belong to a custom action only (the event list posts back when it changes).</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim customAction As Boolean = Me.DropDownListServiceEvent.SelectedValue = CInt(ServiceEvent.CustomAction).ToString()
            Me.PlaceHolderCustomIcon.Visible = customAction
            Me.PlaceHolderCustomEvent.Visible = customAction
        End Sub
    End Class
End Namespace
