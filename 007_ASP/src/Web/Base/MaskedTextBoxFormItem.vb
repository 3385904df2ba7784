Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the masked text box settings of the form builder
    ''' (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/MaskedTextBox.ascx): the mask,
    ''' what is saved (the value alone, with the mask's literals, with its prompt characters, or both)
    ''' and whether the mask hides when the box loses focus. Preview shows a box with the mask; See
    ''' value shows what it saves.
    ''' </summary>
    Public Class MaskedTextBoxFormItem
        Inherits FormBuilderItem

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelMask As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMask As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSaveFormat As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSaveFormat As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxHideOnBlur As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LinkButtonPreview As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelPreview As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents MaskedTextBoxPreview As TCAdmin.SDK.Web.UI.MaskedTextBox
        Protected WithEvents LinkButtonSeePreviewValue As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TRPreview As HtmlTableRow
        Protected WithEvents LabelValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPreviewValue As HtmlTableRow

        Private Sub LinkButtonPreview_Click(sender As Object, e As EventArgs) Handles LinkButtonPreview.Click
            Me.TRPreview.Visible = True
            Me.MaskedTextBoxPreview.ToolTip = Me.TextBoxMask.Text
        End Sub

        Private Sub LinkButtonSeePreviewValue_Click(sender As Object, e As EventArgs) Handles LinkButtonSeePreviewValue.Click
            Me.TRPreview.Visible = True
            Me.TRPreviewValue.Visible = True
            Me.LabelValue.Text = Server.HtmlEncode(Me.MaskedTextBoxPreview.Text)
        End Sub
    End Class
End Namespace
