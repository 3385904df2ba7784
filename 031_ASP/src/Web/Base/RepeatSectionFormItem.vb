Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's repeat section settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/RepeatSection.ascx):
    ''' the template written once an entry, the entries allowed (new, deleted, sorted, minimum and maximum, with the buttons' texts) and the first entry's id.
    ''' </summary>
    Public Class RepeatSectionFormItem
        Inherits FormBuilderItem

        Protected WithEvents LabelRepeatTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRepeatTemplate As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxItemsSeparatedByNewLine As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxAllowSort As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxAllowNew As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelNewText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxNewText As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelNewTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxNewTemplate As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxAllowDelete As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDeleteText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDeleteText As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelStartId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStartId As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMinItems As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMinitems As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxItems As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxitems As TCAdmin.SDK.Web.UI.NumericTextBox
    End Class
End Namespace
