Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's blank row settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/BlankRow.ascx):
    ''' an empty row between items; it has no settings.
    ''' </summary>
    Public Class BlankRowFormItem
        Inherits FormBuilderItem
    End Class
End Namespace
