Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Resources.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder (~/Interface/Base/UserControls/DynamicForms/FormBuilder.ascx):
    ''' builds a dynamic form (Items) for an object of the class DynamicFormSource names. The tree on
    ''' the left lists the items; New Item or an item opens its form on the right: its type, the
    ''' variable it sets (one of Variables, which its host gives on every request; an item under a
    ''' repeat section sets one of the section's template variables instead), whether a value is
    ''' required and the message when it is missing, the parent variable and values it is shown
    ''' under, its label and description, and the settings of its type (the type's control under
    ''' FormBuilder/, FormBuilderItem). Save keeps the item in the form, Delete takes it out; either
    ''' raises FormChanged for the host to keep the form.
    ''' </summary>
    Public Class FormBuilder
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
        Protected WithEvents RadTreeViewItems As Telerik.Web.UI.RadTreeView
        Protected WithEvents RadPaneLeft As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitBar1 As Telerik.Web.UI.RadSplitBar
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelItemType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListItemType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelVariable As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVariable As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents DropDownListRepeaterVariable As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxRequired As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelRequiredMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRequiredMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderVariableInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelParentVariable As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListParentVariable As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelParentVariableValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxParentVariableValue As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderParentVariableInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelItemLabel As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLabel As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderLabelAndDescription As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderItemConfig As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelItemInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelWrapper As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPaneRight As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter

        Private Const NewItemValue As String = "__NewItem"
        Private _config As FormBuilderItem

        Public Event FormChanged As EventHandler

        ''' <summary>The class of the object whose form is built.</summary>
        Public Property DynamicFormSource As String
        Public Property Variables As New List(Of String)()

        Public Property Items As List(Of DynamicFormItem)
            Get
                Return DynamicFormItem.FromXml(CStr(Me.ViewState("Items")))
            End Get
            Set(value As List(Of DynamicFormItem))
                Me.ViewState("Items") = DynamicFormItem.ToXml(value)
            End Set
        End Property

        ''' <summary>The index of the item in the form on the right; -1: a new one.</summary>
        Private Property SelectedIndex As Integer
            Get
                Return If(CType(Me.ViewState("SelectedIndex"), Integer?), -1)
            End Get
            Set(value As Integer)
                Me.ViewState("SelectedIndex") = value
            End Set
        End Property

        Private ReadOnly Property ItemType As DynamicFormItemType
            Get
                Dim value As Integer
                Integer.TryParse(Me.DropDownListItemType.SelectedValue, value)
                Return CType(value, DynamicFormItemType)
            End Get
        End Property

        ''' <summary>The settings control of an item type (the masked text box's is among the common ones).</summary>
        Public Shared Function GetItemControlPath(itemType As DynamicFormItemType) As String
            Return "~/Interface/Base/UserControls/DynamicForms/FormBuilder/" & If(itemType = DynamicFormItemType.MaskedTextBox, "Common/", "") & itemType.ToString() & ".ascx"
        End Function

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.ButtonCancel.Visible = False
            Me.DropDownListParentVariable.AutoPostBack = True
        End Sub

        ''' <summary>Lists the items and loads the settings control of the type chosen (its posted values load after this).</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim items As List(Of DynamicFormItem) = Me.Items
            For i As Integer = 0 To items.Count - 1
                Me.RadTreeViewItems.Nodes.Add(New Telerik.Web.UI.RadTreeNode(NodeText(items(i)), i.ToString()))
            Next
            If Me.IsPostBack Then
                LoadConfig()
            Else
                ShowItem(New DynamicFormItem())
            End If
        End Sub

        Private Shared Function NodeText(item As DynamicFormItem) As String
            Return If(item.Label.Length > 0, item.Label, If(item.Variable.Length > 0, item.Variable, item.ItemType.ToString()))
        End Function

        Private Sub LoadConfig()
            Me.PlaceHolderItemConfig.Controls.Clear()
            _config = DirectCast(Me.LoadControl(GetItemControlPath(Me.ItemType)), FormBuilderItem)
            _config.ID = "Config" & Me.ItemType.ToString()
            Me.PlaceHolderItemConfig.Controls.Add(_config)
        End Sub

        Private Sub ShowItem(item As DynamicFormItem)
            Me.DropDownListItemType.SelectedValue = CInt(item.ItemType).ToString()
            LoadConfig()
            _config.LoadItem(item)
            Me.CheckBoxRequired.Checked = item.Required
            Me.TextBoxRequiredMessage.Text = item.RequiredMessage
            Me.TextBoxParentVariableValue.Text = item.ParentValue
            Me.TextBoxLabel.Text = item.Label
            Me.TextBoxDescription.Text = item.Description
            FillLists(item.Variable, item.ParentVariable)
            Dim section As DynamicFormItem = GetSection()
            SelectValue(If(section Is Nothing, Me.DropDownListVariable, Me.DropDownListRepeaterVariable), item.Variable)
            For Each node As Telerik.Web.UI.RadTreeNode In Me.RadTreeViewItems.Nodes
                node.Selected = node.Value = If(Me.SelectedIndex < 0, NewItemValue, Me.SelectedIndex.ToString())
            Next
        End Sub

        ''' <summary>The repeat section the item is under (its parent variable's item), if any.</summary>
        Private Function GetSection() As DynamicFormItem
            Dim parent As String = Me.DropDownListParentVariable.SelectedValue
            Return Me.Items.FirstOrDefault(Function(i) i.ItemType = DynamicFormItemType.RepeatSection AndAlso parent.Length > 0 AndAlso i.Variable = parent)
        End Function

        ''' <summary>Fills the variable lists (the host's variables, the repeat section's, the other items' as parents), keeping or setting the choices.</summary>
        Private Sub FillLists(Optional variable As String = Nothing, Optional parent As String = Nothing)
            Dim items As List(Of DynamicFormItem) = Me.Items
            Dim own As String = If(Me.SelectedIndex >= 0 AndAlso Me.SelectedIndex < items.Count, items(Me.SelectedIndex).Variable, Nothing)
            Fill(Me.DropDownListParentVariable, {""}.Concat(items.Where(Function(i) i.HasValue AndAlso i.Variable <> own).Select(Function(i) i.Variable)), parent)
            Fill(Me.DropDownListVariable, Me.Variables, variable)
            Dim section As DynamicFormItem = GetSection()
            Fill(Me.DropDownListRepeaterVariable, DynamicFormItem.GetTemplateVariables(If(section Is Nothing, "", section.GetSetting("TextBoxRepeatTemplate"))), variable)
        End Sub

        Private Shared Sub Fill(list As DropDownList, values As IEnumerable(Of String), Optional chosen As String = Nothing)
            If chosen Is Nothing Then chosen = list.SelectedValue
            list.Items.Clear()
            For Each value As String In values.Distinct()
                list.Items.Add(New ListItem(If(value.Length = 0, "(none)", value), value))
            Next
            SelectValue(list, chosen)
        End Sub

        Private Shared Sub SelectValue(list As DropDownList, value As String)
            If list.Items.FindByValue(If(value, "")) IsNot Nothing Then list.SelectedValue = value
        End Sub

        Private Sub RadTreeViewItems_NodeClick(sender As Object, e As Telerik.Web.UI.RadTreeNodeEventArgs) Handles RadTreeViewItems.NodeClick
            Dim items As List(Of DynamicFormItem) = Me.Items
            Me.SelectedIndex = If(e.Node.Value = NewItemValue, -1, Integer.Parse(e.Node.Value))
            ShowItem(If(Me.SelectedIndex < 0, New DynamicFormItem(), items(Me.SelectedIndex)))
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            Dim items As List(Of DynamicFormItem) = Me.Items
            Select Case e.Item.Value
                Case "save"
                    Dim section As DynamicFormItem = GetSection()
                    Dim item As New DynamicFormItem With {.ItemType = Me.ItemType, .Required = Me.CheckBoxRequired.Checked,
                        .RequiredMessage = Me.TextBoxRequiredMessage.Text.Trim(), .ParentVariable = Me.DropDownListParentVariable.SelectedValue,
                        .ParentValue = Me.TextBoxParentVariableValue.Text.Trim(), .Label = Me.TextBoxLabel.Text.Trim(), .Description = Me.TextBoxDescription.Text.Trim()}
                    If item.HasValue Then item.Variable = If(section Is Nothing, Me.DropDownListVariable, Me.DropDownListRepeaterVariable).SelectedValue
                    If item.HasValue AndAlso item.Variable.Length = 0 Then
                        Me.TabToolBar1.ShowError("Select the variable this item sets.")
                        Return
                    End If
                    _config.SaveItem(item)
                    If Me.SelectedIndex >= 0 AndAlso Me.SelectedIndex < items.Count Then
                        items(Me.SelectedIndex) = item
                    Else
                        items.Add(item)
                        Me.SelectedIndex = items.Count - 1
                        Me.RadTreeViewItems.Nodes.Add(New Telerik.Web.UI.RadTreeNode("", Me.SelectedIndex.ToString()))
                    End If
                    Me.RadTreeViewItems.Nodes(Me.SelectedIndex + 1).Text = NodeText(item)
                    Me.Items = items
                    RaiseEvent FormChanged(Me, EventArgs.Empty)
                    ShowItem(item)
                    Me.TabToolBar1.ShowInformation("The item has been saved.")
                Case "delete"
                    If Me.SelectedIndex < 0 OrElse Me.SelectedIndex >= items.Count Then Return
                    items.RemoveAt(Me.SelectedIndex)
                    Me.RadTreeViewItems.Nodes.RemoveRange(1, Me.RadTreeViewItems.Nodes.Count - 1)
                    For i As Integer = 0 To items.Count - 1
                        Me.RadTreeViewItems.Nodes.Add(New Telerik.Web.UI.RadTreeNode(NodeText(items(i)), i.ToString()))
                    Next
                    Me.Items = items
                    Me.SelectedIndex = -1
                    RaiseEvent FormChanged(Me, EventArgs.Empty)
                    ShowItem(New DynamicFormItem())
                    Me.TabToolBar1.ShowInformation("The item has been deleted.")
            End Select
        End Sub

        ''' <summary>Shows the rows the item's type uses; refreshes the variable lists.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            FillLists()
            Dim section As DynamicFormItem = GetSection()
            Dim hasValue As Boolean = New DynamicFormItem With {.ItemType = Me.ItemType}.HasValue
            Me.PlaceHolderVariableInfo.Visible = hasValue
            Me.PlaceHolderParentVariableInfo.Visible = Me.ItemType <> DynamicFormItemType.BlankRow
            Me.PlaceHolderLabelAndDescription.Visible = Me.ItemType <> DynamicFormItemType.BlankRow
            Me.DropDownListVariable.Visible = section Is Nothing
            Me.DropDownListRepeaterVariable.Visible = section IsNot Nothing
            Me.TabToolBar1.ButtonDelete.Visible = Me.SelectedIndex >= 0
        End Sub
    End Class
End Namespace
