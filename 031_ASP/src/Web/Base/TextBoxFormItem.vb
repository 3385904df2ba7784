Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's text box settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/TextBox.ascx):
    ''' its mode, length, size, wrapping, MD5 hash, the characters it refuses and the regular expression its value must match.
    ''' </summary>
    Public Class TextBoxFormItem
        Inherits FormBuilderItem

        Protected WithEvents LabelMaxLength As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxLength As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMode As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelColumns As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxWidth As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelRows As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxRows As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxWrap As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReturnMd5Hash As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDenyChars As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDenyChars As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomRegEx As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRegEx As TCAdmin.SDK.Web.UI.TextBox

        ''' <summary>The modes of the text box (the list comes with no entries).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            For Each mode As System.Web.UI.WebControls.TextBoxMode In {System.Web.UI.WebControls.TextBoxMode.SingleLine, System.Web.UI.WebControls.TextBoxMode.MultiLine, System.Web.UI.WebControls.TextBoxMode.Password}
                Me.DropDownListMode.Items.Add(New System.Web.UI.WebControls.ListItem(mode.ToString(), mode.ToString()))
            Next
        End Sub
    End Class
End Namespace
