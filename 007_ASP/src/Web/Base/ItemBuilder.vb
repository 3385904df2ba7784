Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the item builder dialog (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemBuilder.aspx?items=):
    ''' edits the entries of a list item. On opening, the page's script copies the entries
    ''' (DynamicFormItem.FormatListItems) from the field of the opener named by ?items= into
    ''' HiddenFieldItems and posts them; each entry then has its form (ItemSourceEditItem) and a form
    ''' below adds one. Save copies the entries back to the opener and closes the dialog.
    ''' </summary>
    Public Class ItemBuilder
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents HiddenFieldItems As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents GridItems As Global.Web.Base.Grid
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Private Const EditItemPath As String = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemSourceEditItem.ascx"
        Private ReadOnly _forms As New List(Of ItemSourceEditItem)()

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            Me.TabToolBar1.ButtonSave.NavigateUrl = "javascript:SetItemsAndClose();"
            Me.TabToolBar1.ButtonCancel.NavigateUrl = "javascript:CancelDialog();"
            ' The stand-in grid lists stored objects; the entries are listed as their forms instead.
            Me.GridItems.Visible = False
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ShowForms()
        End Sub

        ''' <summary>A form for each entry of HiddenFieldItems, then one for a new entry.</summary>
        Private Sub ShowForms()
            For Each form As ItemSourceEditItem In _forms
                Me.PanelContainer.Controls.Remove(form)
            Next
            _forms.Clear()
            Dim entries As List(Of DynamicFormListItem) = DynamicFormItem.ParseListItems(Me.HiddenFieldItems.Value)
            For i As Integer = 0 To entries.Count
                Dim form As ItemSourceEditItem = DirectCast(Me.LoadControl(EditItemPath), ItemSourceEditItem)
                form.ID = "Entry" & i
                form.IsNew = i = entries.Count
                AddHandler form.Command, AddressOf Entry_Command
                Me.PanelContainer.Controls.Add(form)
                form.Entry = If(form.IsNew, New DynamicFormListItem(), entries(i))
                _forms.Add(form)
            Next
        End Sub

        Private Sub Entry_Command(sender As Object, e As CommandEventArgs)
            Dim index As Integer = _forms.IndexOf(DirectCast(sender, ItemSourceEditItem))
            Dim entries As List(Of DynamicFormListItem) = DynamicFormItem.ParseListItems(Me.HiddenFieldItems.Value)
            Select Case e.CommandName
                Case "Update"
                    Dim entry As DynamicFormListItem = _forms(index).Entry
                    If entry.Value.Length = 0 Then
                        Me.TabToolBar1.ShowError("The value is required.")
                        Return
                    End If
                    If entry.Text.Length = 0 Then entry.Text = entry.Value
                    If index < entries.Count Then entries(index) = entry Else entries.Add(entry)
                Case "Delete"
                    If index < entries.Count Then entries.RemoveAt(index)
            End Select
            Me.HiddenFieldItems.Value = DynamicFormItem.FormatListItems(entries)
            ShowForms()
        End Sub
    End Class
End Namespace
