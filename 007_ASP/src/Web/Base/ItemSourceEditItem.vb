Imports System.Web.UI.WebControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of an entry's form in the item builder dialog
    ''' (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemSourceEditItem.ascx): the
    ''' entry's value, text, whether it is exclusive and whether it is selected at first. Apply,
    ''' Delete and Cancel come out as Command (CommandName Update, Delete, Cancel).
    ''' </summary>
    Public Class ItemSourceEditItem
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxValue As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelDisplayText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDisplayText As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxExclusive As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        Public Event Command As CommandEventHandler

        Public Property Entry As TCAdmin.SDK.Objects.DynamicFormListItem
            Get
                Return New TCAdmin.SDK.Objects.DynamicFormListItem With {.Value = Me.TextBoxValue.Text, .Text = Me.TextBoxDisplayText.Text,
                    .Exclusive = Me.CheckBoxExclusive.Checked, .Selected = Me.CheckBoxSelected.Checked}
            End Get
            Set(value As TCAdmin.SDK.Objects.DynamicFormListItem)
                Me.TextBoxValue.Text = value.Value
                Me.TextBoxDisplayText.Text = value.Text
                Me.CheckBoxExclusive.Checked = value.Exclusive
                Me.CheckBoxSelected.Checked = value.Selected
            End Set
        End Property

        ''' <summary>The form of a new entry has no Delete.</summary>
        Public Property IsNew As Boolean

        Private Sub Button_Command(sender As Object, e As CommandEventArgs) Handles ButtonApply.Command, ButtonDelete.Command, ButtonCancel.Command
            RaiseEvent Command(Me, e)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.ButtonDelete.Visible = Not Me.IsNew
        End Sub
    End Class
End Namespace
