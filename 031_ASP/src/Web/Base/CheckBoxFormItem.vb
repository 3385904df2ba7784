Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's check box settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/CheckBox.ascx):
    ''' the text beside the check box and the values written when it is ticked and when not.
    ''' </summary>
    Public Class CheckBoxFormItem
        Inherits FormBuilderItem

        Protected WithEvents LabelCheckBoxText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCheckBoxText As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelOnValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxOnValue As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelOffValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxOffValue As TCAdmin.SDK.Web.UI.TextBox
    End Class
End Namespace
