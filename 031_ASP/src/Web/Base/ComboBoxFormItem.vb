Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's combo box settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/ComboBox.ascx):
    ''' its entries (ItemSource1).
    ''' </summary>
    Public Class ComboBoxFormItem
        Inherits FormBuilderItem

        Protected WithEvents ItemSource1 As Global.Web.Base.ItemSource
    End Class
End Namespace
