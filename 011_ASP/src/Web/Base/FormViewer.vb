Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Resources.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer (~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx):
    ''' draws a form the form builder made, one row an item, each item by the viewer control of its
    ''' kind (FormViewer/&lt;type&gt;.ascx), with the values of its variables. Its host calls LoadForm
    ''' on every request (in its Load); on a postback the items keep what was entered. GetValues gives
    ''' the variables' values and ValidateForm the message of the first required item left empty.
    ''' With EnableSelection each item has a check box before it.
    ''' </summary>
    Public Class FormViewer
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelSelect As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDSelection As HtmlTableCell
        Protected WithEvents TRTopRow As HtmlTableRow
        Protected WithEvents PlaceHolderFormContents As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents TDBottom As HtmlTableCell
        Protected WithEvents TRBottomRow As HtmlTableRow
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private ReadOnly _items As New List(Of FormViewerItem)()

        Public Property EnableSelection As Boolean

        ''' <summary>The viewer control of an item kind (masked text boxes draw as text boxes, sortable lists as multiple selection lists).</summary>
        Public Shared Function GetItemControlPath(itemType As DynamicFormItemType) As String
            Dim name As String = itemType.ToString()
            If itemType = DynamicFormItemType.MaskedTextBox Then name = "TextBox"
            If itemType = DynamicFormItemType.SortableList Then name = "MultiSelectList"
            Return "~/Interface/Base/UserControls/DynamicForms/FormViewer/" & name & ".ascx"
        End Function

        Public Sub LoadForm(items As IEnumerable(Of DynamicFormItem), Optional values As IDictionary(Of String, String) = Nothing)
            Me.PlaceHolderFormContents.Controls.Clear()
            _items.Clear()
            Dim form As List(Of DynamicFormItem) = items.ToList()
            Dim sections As List(Of DynamicFormItem) = form.FindAll(Function(i) i.ItemType = DynamicFormItemType.RepeatSection)
            For Each item As DynamicFormItem In form
                ' The items of a repeat section are drawn in each of its entries.
                If sections.Any(Function(s) s IsNot item AndAlso s.Variable = item.ParentVariable) Then Continue For
                Dim control As FormViewerItem = DirectCast(Me.LoadControl(GetItemControlPath(item.ItemType)), FormViewerItem)
                control.ID = "Item" & _items.Count
                control.Item = item
                control.Form = form
                control.EnableSelection = Me.EnableSelection
                Me.PlaceHolderFormContents.Controls.Add(control)
                control.LoadItem()
                Dim value As String = Nothing
                If Not Me.IsPostBack AndAlso values IsNot Nothing AndAlso item.HasValue AndAlso values.TryGetValue(item.Variable, value) Then control.Value = value
                _items.Add(control)
            Next
        End Sub

        ''' <summary>Sets the items' values (after a postback too).</summary>
        Public Sub SetValues(values As IDictionary(Of String, String))
            For Each control As FormViewerItem In _items
                Dim value As String = Nothing
                If control.Item.HasValue AndAlso values.TryGetValue(control.Item.Variable, value) Then control.Value = value
            Next
        End Sub

        ''' <summary>The values of the variables of the items shown.</summary>
        Public Function GetValues() As Dictionary(Of String, String)
            Dim values As New Dictionary(Of String, String)()
            For Each control As FormViewerItem In _items
                If control.Item.HasValue AndAlso IsShown(control) Then values(control.Item.Variable) = control.Value
            Next
            Return values
        End Function

        ''' <summary>The message of the first item shown that requires a value and has none (its own, else a plain one); Nothing when every one has.</summary>
        Public Function ValidateForm() As String
            For Each control As FormViewerItem In _items
                If control.Item.HasValue AndAlso control.Item.Required AndAlso IsShown(control) AndAlso String.IsNullOrEmpty(control.Value) Then
                    Return If(String.IsNullOrEmpty(control.Item.RequiredMessage), "A value is required for " & If(String.IsNullOrEmpty(control.Item.Label), control.Item.Variable, control.Item.Label) & ".", control.Item.RequiredMessage)
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>An item is shown when it has no parent variable or the parent's item is shown with one of the values it is shown under.</summary>
        Private Function IsShown(control As FormViewerItem) As Boolean
            If String.IsNullOrEmpty(control.Item.ParentVariable) Then Return True
            Dim parent As FormViewerItem = _items.FirstOrDefault(Function(c) c.Item.HasValue AndAlso c.Item.Variable = control.Item.ParentVariable)
            ' A parent outside this form (a repeat section's, for the items of its entries) does not hide the item.
            If parent Is Nothing Then Return True
            If parent Is control OrElse Not IsShown(parent) Then Return False
            Dim shownUnder As String() = control.Item.ParentValue.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
            Return shownUnder.Contains(parent.Value)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRTopRow.Visible = Me.EnableSelection
            For Each control As FormViewerItem In _items
                control.CanDisplay = IsShown(control)
            Next
        End Sub

        ''' <summary>Adds to the place holder a form viewer for each form given by its key (the viewer's ID is "Form" and the key) and draws the form.</summary>
        Public Shared Sub AddForms(holder As System.Web.UI.Control, forms As IEnumerable(Of KeyValuePair(Of Integer, String)))
            For Each form As KeyValuePair(Of Integer, String) In forms
                Dim viewer As FormViewer = DirectCast(holder.Page.LoadControl("~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx"), FormViewer)
                viewer.ID = "Form" & form.Key
                holder.Controls.Add(viewer)
                viewer.LoadForm(DynamicFormItem.FromXml(form.Value))
            Next
        End Sub

        ''' <summary>Puts the values of the form viewers AddForms added to the place holder in values, by their form's key; returns the message of the first required value missing, else Nothing.</summary>
        Public Shared Function GetFormsValues(holder As System.Web.UI.Control, values As Dictionary(Of Integer, Dictionary(Of String, String))) As String
            For Each viewer As FormViewer In holder.Controls.OfType(Of FormViewer)()
                Dim message As String = viewer.ValidateForm()
                If message IsNot Nothing Then Return message
                values(CInt(viewer.ID.Substring("Form".Length))) = viewer.GetValues()
            Next
            Return Nothing
        End Function
    End Class
End Namespace
