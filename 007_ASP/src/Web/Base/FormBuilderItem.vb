Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Base of the settings controls of the form builder's item kinds
    ''' (~/Interface/Base/UserControls/DynamicForms/FormBuilder/*.ascx): the form builder loads the
    ''' one of the item's type and has it show (LoadItem) and keep (SaveItem) the item's settings.
    ''' Each text box, numeric text box, check box, radio button, drop-down list and hidden field in
    ''' the control (and in the controls it holds) keeps its value in the setting named after its ID.
    ''' </summary>
    Public Class FormBuilderItem
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Public Overridable Sub LoadItem(item As DynamicFormItem)
            For Each input As Control In GetInputs(Me)
                Dim value As String = Nothing
                If Not item.Settings.TryGetValue(input.ID, value) Then Continue For
                If TypeOf input Is TCAdmin.SDK.Web.UI.NumericTextBox Then
                    DirectCast(input, TCAdmin.SDK.Web.UI.NumericTextBox).Text = value
                ElseIf TypeOf input Is System.Web.UI.WebControls.TextBox Then
                    DirectCast(input, System.Web.UI.WebControls.TextBox).Text = value
                ElseIf TypeOf input Is System.Web.UI.WebControls.CheckBox Then
                    DirectCast(input, System.Web.UI.WebControls.CheckBox).Checked = value = "True"
                ElseIf TypeOf input Is System.Web.UI.WebControls.ListControl Then
                    Dim list As System.Web.UI.WebControls.ListControl = DirectCast(input, System.Web.UI.WebControls.ListControl)
                    If list.Items.FindByValue(value) IsNot Nothing Then list.SelectedValue = value
                ElseIf TypeOf input Is System.Web.UI.WebControls.HiddenField Then
                    DirectCast(input, System.Web.UI.WebControls.HiddenField).Value = value
                End If
            Next
        End Sub

        Public Overridable Sub SaveItem(item As DynamicFormItem)
            For Each input As Control In GetInputs(Me)
                If TypeOf input Is System.Web.UI.WebControls.TextBox Then
                    item.Settings(input.ID) = DirectCast(input, System.Web.UI.WebControls.TextBox).Text.Trim()
                ElseIf TypeOf input Is System.Web.UI.WebControls.CheckBox Then
                    item.Settings(input.ID) = DirectCast(input, System.Web.UI.WebControls.CheckBox).Checked.ToString()
                ElseIf TypeOf input Is System.Web.UI.WebControls.ListControl Then
                    item.Settings(input.ID) = DirectCast(input, System.Web.UI.WebControls.ListControl).SelectedValue
                ElseIf TypeOf input Is System.Web.UI.WebControls.HiddenField Then
                    item.Settings(input.ID) = DirectCast(input, System.Web.UI.WebControls.HiddenField).Value
                End If
            Next
        End Sub

        ''' <summary>The settings' input controls, in tree order (previews left out).</summary>
        Private Shared Function GetInputs(parent As Control) As List(Of Control)
            Dim inputs As New List(Of Control)()
            For Each child As Control In parent.Controls
                If String.IsNullOrEmpty(child.ID) OrElse child.ID.EndsWith("Preview", StringComparison.Ordinal) Then
                ElseIf TypeOf child Is System.Web.UI.WebControls.TextBox OrElse TypeOf child Is System.Web.UI.WebControls.CheckBox OrElse
                        TypeOf child Is System.Web.UI.WebControls.ListControl OrElse TypeOf child Is System.Web.UI.WebControls.HiddenField Then
                    inputs.Add(child)
                    Continue For
                End If
                inputs.AddRange(GetInputs(child))
            Next
            Return inputs
        End Function
    End Class
End Namespace
