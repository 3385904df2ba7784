Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's multiple selection list settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/MultiSelectList.ascx):
    ''' its entries (ItemSource1), how the chosen values are written (joined, as bit flags or as string flags) and the join characters.
    ''' </summary>
    Public Class MultiSelectListFormItem
        Inherits FormBuilderItem

        Protected WithEvents LabelValueType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonValueNormal As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonValueNumericFlags As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonValueStringFlags As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents CheckBoxSortable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelJoinCharacters As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxJoinCharacters As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents ItemSource1 As Global.Web.Base.ItemSource
    End Class
End Namespace
