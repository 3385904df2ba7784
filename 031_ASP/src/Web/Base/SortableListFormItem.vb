Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's sortable list settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/SortableList.ascx):
    ''' its entries (ItemSource1), whether they have check boxes and the join characters.
    ''' </summary>
    Public Class SortableListFormItem
        Inherits FormBuilderItem

        Protected WithEvents LabelJoinCharacters As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxJoinCharacters As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxEnableCheckBoxes As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents ItemSource1 As Global.Web.Base.ItemSource
    End Class
End Namespace
