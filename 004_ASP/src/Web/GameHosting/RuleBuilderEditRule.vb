Imports System.Web.UI.WebControls
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the form of a query monitoring rule (~/Interface/GameHosting/UserControls/RuleBuilderEditRule.ascx),
    ''' the edit form of the query monitoring page's rules grid: it shows the rule of its grid row (none:
    ''' a new rule of the game of ?gameid=); Apply, with the server variable and value given, saves it
    ''' with the game and Delete deletes it.
    ''' </summary>
    Public Class RuleBuilderEditRule
        Inherits GridEditForm(Of QueryMonitoringRule)

        Protected WithEvents LabelRuleName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRuleName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorRuleName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelOperator As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListOperator As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelRuleValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRuleValue As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorRuleValue As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxSkipIfNull As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelScript As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxScript As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelRuleDetectionUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListRuleDetectionUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelRuleDetectionAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListRuleDetectionAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList

        ''' <summary>Lists the game's scripts and the mail templates; the actions are named.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.PlaceHolderActions.FlagType = GetType(TCAdmin.GameHosting.SDK.Resources.Objects.QueryMonitoringActions).AssemblyQualifiedName
            Dim gameId As Integer = CInt(Val(Me.Request.QueryString("gameid")))
            For Each script As GameScript In ObjectBase.GetList(Of GameScript)().FindAll(Function(s) s.GameId = gameId)
                Me.ListBoxScript.Items.Add(New ListItem(script.Description, script.Id.ToString()))
            Next
            For Each list As ListControl In {Me.DropDownListRuleDetectionUserTemplate, Me.DropDownListRuleDetectionAdminTemplate}
                list.Items.Add(New ListItem(String.Empty, String.Empty))
                For Each template As CustomMailTemplate In ObjectBase.GetList(Of CustomMailTemplate)()
                    list.Items.Add(New ListItem(template.Name, template.UniqueKeyValue))
                Next
            Next
        End Sub

        Protected Overrides Sub ShowItem(rule As QueryMonitoringRule)
            Me.TextBoxRuleName.Text = rule.RuleName
            SelectValue(Me.DropDownListOperator, rule.Operator)
            Me.TextBoxRuleValue.Text = rule.RuleValue
            Me.CheckBoxSkipIfNull.Checked = rule.SkipIfNull
            Me.PlaceHolderActions.Flags = rule.Actions
            Dim scripts As String() = If(rule.Scripts, String.Empty).Split(","c)
            For Each item As ListItem In Me.ListBoxScript.Items
                item.Selected = scripts.Contains(item.Value)
            Next
            SelectValue(Me.DropDownListRuleDetectionUserTemplate, rule.UserTemplate)
            SelectValue(Me.DropDownListRuleDetectionAdminTemplate, rule.AdminTemplate)
        End Sub

        Private Shared Sub SelectValue(list As ListControl, value As String)
            If list.Items.FindByValue(If(value, String.Empty)) IsNot Nothing Then list.SelectedValue = value
        End Sub

        Protected Overrides Function NewItem() As QueryMonitoringRule
            Dim game As Game = Game.GetSelectedGame()
            Return If(game Is Nothing, Nothing, New QueryMonitoringRule With {.GameId = game.Id})
        End Function

        Protected Overrides Sub SaveItem(rule As QueryMonitoringRule)
            rule.RuleName = Me.TextBoxRuleName.Text.Trim()
            rule.Operator = Me.DropDownListOperator.SelectedValue
            rule.RuleValue = Me.TextBoxRuleValue.Text
            rule.SkipIfNull = Me.CheckBoxSkipIfNull.Checked
            rule.Actions = Me.PlaceHolderActions.Flags
            rule.Scripts = String.Join(",", Me.ListBoxScript.Items.Cast(Of ListItem)().Where(Function(i) i.Selected).Select(Function(i) i.Value))
            rule.UserTemplate = Me.DropDownListRuleDetectionUserTemplate.SelectedValue
            rule.AdminTemplate = Me.DropDownListRuleDetectionAdminTemplate.SelectedValue
            rule.Save()
        End Sub
    End Class
End Namespace
