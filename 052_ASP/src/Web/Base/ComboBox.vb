Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's combo box (~/Interface/Base/UserControls/DynamicForms/FormViewer/ComboBox.ascx):
    ''' a drop-down list of the item's entries (FormViewerItem.GetListEntries), the entry marked
    ''' selected chosen at first; the value is the chosen entry's, formatted by the item's value format.
    ''' </summary>
    Public Class ComboBox
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelComboBox As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents DropDownList1 As TCAdmin.SDK.Web.UI.DropDownList

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelComboBox)
            Me.DropDownList1.Items.Clear()
            Dim entries As List(Of DynamicFormListItem) = GetListEntries(Me.Item)
            For Each entry As DynamicFormListItem In entries
                Me.DropDownList1.Items.Add(New ListItem(entry.Text, entry.Value))
            Next
            Me.DropDownList1.SelectedIndex = Math.Max(0, entries.FindIndex(Function(e) e.Selected))
        End Sub

        Public Overrides Property Value As String
            Get
                Return FormatEntryValue(Me.Item, Me.DropDownList1.SelectedValue, Me.DropDownList1.SelectedIndex)
            End Get
            Set(value As String)
                Dim index As Integer = Enumerable.Range(0, Me.DropDownList1.Items.Count).FirstOrDefault(Function(i) FormatEntryValue(Me.Item, Me.DropDownList1.Items(i).Value, i) = value)
                If Me.DropDownList1.Items.Count > 0 Then Me.DropDownList1.SelectedIndex = index
            End Set
        End Property
    End Class
End Namespace
