Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's header settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Header.ascx):
    ''' the item's label drawn as a header; it has no settings of its own.
    ''' </summary>
    Public Class HeaderFormItem
        Inherits FormBuilderItem
    End Class
End Namespace
