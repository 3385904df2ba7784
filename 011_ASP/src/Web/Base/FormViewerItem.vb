Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Base of the form viewer's item controls (~/Interface/Base/UserControls/DynamicForms/FormViewer/*.ascx):
    ''' the viewer gives each its item (Item) and has it draw it (LoadItem, on every request), then
    ''' sets and reads the value of the item's variable (Value). The viewer hides the item
    ''' (CanDisplay) while its parent variable has none of the values it is shown under. With
    ''' EnableSelection a check box is drawn before the item.
    ''' </summary>
    Public Class FormViewerItem
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Public Property Item As DynamicFormItem
        ''' <summary>The whole form the item is in.</summary>
        Public Property Form As List(Of DynamicFormItem)
        Public Property EnableSelection As Boolean
        Public Property CanDisplay As Boolean = True

        Public Overridable Sub LoadItem()
        End Sub

        ''' <summary>Shows the item's label, its description as the label's tip.</summary>
        Protected Sub ShowLabel(label As System.Web.UI.WebControls.Label)
            label.Text = Me.Item.Label
            label.ToolTip = Me.Item.Description
        End Sub

        ''' <summary>The value of the item's variable ("" for the items that set none).</summary>
        Public Overridable Property Value As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' The entries of a list item: those configured for it (ItemSource's custom items; a list of
        ''' files or folders of a game server can't be read here, so it has its default items).
        ''' </summary>
        Public Shared Function GetListEntries(item As DynamicFormItem) As List(Of DynamicFormListItem)
            Return DynamicFormItem.ParseListItems(item.GetSetting("HiddenFieldCustomItems"))
        End Function

        ''' <summary>An entry's value as the variable takes it: the item's value format with $[Value] and $[ItemIndex] (the start index plus the position) replaced.</summary>
        Public Shared Function FormatEntryValue(item As DynamicFormItem, value As String, position As Integer) As String
            Dim start As Integer
            Integer.TryParse(item.GetSetting("NumericTextBoxStartIndex", "0"), start)
            Return item.GetSetting("TextBoxValueFormat", "$[Value]").Replace("$[Value]", value).Replace("$[ItemIndex]", (start + position).ToString())
        End Function

        ''' <summary>The items of a repeat section's entries: those whose parent variable is the section's.</summary>
        Public Shared Function GetSectionItems(form As IEnumerable(Of DynamicFormItem), section As DynamicFormItem) As List(Of DynamicFormItem)
            Return form.Where(Function(i) i IsNot section AndAlso i.ParentVariable.Length > 0 AndAlso i.ParentVariable = section.Variable).ToList()
        End Function

        Protected Shared Function ToInteger(text As String, defaultValue As Integer) As Integer
            Dim number As Double
            Return If(Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, number), CInt(number), defaultValue)
        End Function
    End Class
End Namespace
