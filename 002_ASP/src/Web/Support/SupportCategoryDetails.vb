Imports TCAdmin.SDK.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of the department form (~/Interface/Support/UserControls/SupportCategoryDetails.ascx)
    ''' under the departments grid of the support settings: the name and the sub administrators who
    ''' have access. Its Apply, Delete and Cancel buttons raise their commands (Update, Delete, Cancel)
    ''' to the form that holds it.
    ''' </summary>
    Public Class SupportCategoryDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelCategoryName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCategoryName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorCategoryName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelSubAdminAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxSubAdminAccess As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        Public ReadOnly Property CategoryName As String
            Get
                Return Me.TextBoxCategoryName.Text.Trim()
            End Get
        End Property

        ''' <summary>The ids of the sub administrators chosen.</summary>
        Public ReadOnly Property SubAdminAccess As Integer()
            Get
                Return Me.ListBoxSubAdminAccess.Items.Cast(Of System.Web.UI.WebControls.ListItem)().Where(Function(i) i.Selected).Select(Function(i) CInt(i.Value)).ToArray()
            End Get
        End Property

        Public Sub Clear()
            Me.TextBoxCategoryName.Text = String.Empty
            Me.ListBoxSubAdminAccess.ClearSelection()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.ListBoxSubAdminAccess.Items.Count > 0 Then Return
            For Each subAdmin As User In ObjectBase.GetList(Of User)().FindAll(Function(u) u.UserType = UserType.SubAdmin)
                Me.ListBoxSubAdminAccess.Items.Add(New System.Web.UI.WebControls.ListItem(subAdmin.UserName, subAdmin.Id.ToString()))
            Next
        End Sub
    End Class
End Namespace
