Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's multiple selection list (~/Interface/Base/UserControls/DynamicForms/FormViewer/MultiSelectList.ascx),
    ''' which also draws sortable lists: a check box an entry (a sortable list without check boxes
    ''' takes every entry). The value joins the chosen entries' formatted values with the join
    ''' characters; as bit flags it is their sum and as string flags they are written together. An
    ''' exclusive entry chosen is the value alone.
    ''' </summary>
    Public Class MultiSelectList
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelMultiSelectList As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents RadListBox1 As Telerik.Web.UI.RadListBox

        Private ReadOnly _list As New CheckBoxList With {.ID = "Entries", .RepeatLayout = RepeatLayout.Flow}
        Private _entries As List(Of DynamicFormListItem)

        Private ReadOnly Property AllEntries As Boolean
            Get
                Return Me.Item.ItemType = TCAdmin.SDK.Resources.Objects.DynamicFormItemType.SortableList AndAlso Me.Item.GetSetting("CheckBoxEnableCheckBoxes") <> "True"
            End Get
        End Property

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelMultiSelectList)
            _entries = GetListEntries(Me.Item)
            _list.Items.Clear()
            For Each entry As DynamicFormListItem In _entries
                _list.Items.Add(New ListItem(entry.Text, entry.Value) With {.Selected = entry.Selected OrElse Me.AllEntries, .Enabled = Not Me.AllEntries})
            Next
            If Not Me.RadListBox1.Controls.Contains(_list) Then Me.RadListBox1.Controls.Add(_list)
        End Sub

        Public Overrides Property Value As String
            Get
                Dim chosen As List(Of Integer) = Enumerable.Range(0, _list.Items.Count).Where(Function(i) _list.Items(i).Selected OrElse Me.AllEntries).ToList()
                Dim exclusive As Integer = chosen.Where(Function(i) _entries(i).Exclusive).DefaultIfEmpty(-1).First()
                If exclusive >= 0 Then chosen = New List(Of Integer) From {exclusive}
                Dim values As List(Of String) = chosen.Select(Function(i) FormatEntryValue(Me.Item, _list.Items(i).Value, i)).ToList()
                If Me.Item.GetSetting("RadioButtonValueNumericFlags") = "True" Then
                    Return values.Sum(Function(v) If(Long.TryParse(v, Nothing), Long.Parse(v), 0L)).ToString()
                ElseIf Me.Item.GetSetting("RadioButtonValueStringFlags") = "True" Then
                    Return String.Concat(values)
                End If
                Return String.Join(Me.Item.GetSetting("TextBoxJoinCharacters", ", "), values)
            End Get
            Set(value As String)
                For i As Integer = 0 To _list.Items.Count - 1
                    Dim entryValue As String = FormatEntryValue(Me.Item, _list.Items(i).Value, i)
                    _list.Items(i).Selected = Me.AllEntries OrElse value = entryValue OrElse value.Split({Me.Item.GetSetting("TextBoxJoinCharacters", ", ")}, StringSplitOptions.None).Contains(entryValue)
                Next
            End Set
        End Property
    End Class
End Namespace
