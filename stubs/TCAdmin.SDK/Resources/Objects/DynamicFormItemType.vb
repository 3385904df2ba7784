' Stand-in for the SDK's dynamic form item types (TCAdmin.SDK.Resources.Objects.DynamicFormItemType):
' the form builder's item type list shows them; each names the builder and viewer controls of its
' kind (~/Interface/Base/UserControls/DynamicForms/FormBuilder/<name>.ascx and FormViewer/<name>.ascx).
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum DynamicFormItemType
        TextBox
        MaskedTextBox
        NumericTextBox
        Slider
        CheckBox
        ComboBox
        MultiSelectList
        SortableList
        RepeatSection
        Header
        Label
        BlankRow
    End Enum
End Namespace
