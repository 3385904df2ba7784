Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch create tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchCreate.ascx): creates game services of one
    ''' game for an owner on the servers chosen.
    ''' </summary>
    Public Class ProcessBatchCreate
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersOwner As Web.Base.Users2
        Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxPrivate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxBranded As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRGameServerBranded As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCreateUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents PlaceHolderCreateSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents RepeaterServers As System.Web.UI.WebControls.Repeater
        Protected WithEvents RadScriptBlock As Telerik.Web.UI.RadScriptBlock
    End Class
End Namespace
