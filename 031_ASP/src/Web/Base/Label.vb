Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's label settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Label.ascx):
    ''' the item's label with its description beside it; it has no settings of its own.
    ''' </summary>
    Public Class Label
        Inherits FormBuilderItem
    End Class
End Namespace
