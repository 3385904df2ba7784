' Stand-in for the UI library's grid columns (Telerik.Web.UI.GridColumn, GridBoundColumn,
' GridHyperLinkColumn, GridTemplateColumn, GridClientSelectColumn, GridColumnCollection): each
' column fills its cell of every row from the row's data item. A column's filter settings are kept;
' the grid draws no filter row.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public MustInherit Class GridColumn
        Public Property UniqueName As String
        Public Property HeaderText As String
        ''' <summary>The field the rows are sorted by when the header is clicked; none: not sortable.</summary>
        Public Property SortExpression As String
        Public Property AllowFiltering As Boolean = True
        Public Property AutoPostBackOnFilter As Boolean
        Public Property FilterListOptions As GridFilterListOptions
        Public Property CurrentFilterFunction As GridKnownFunction
        Public Property ForceExtractValue As GridForceExtractValues
        Public Property DataType As Type
        ''' <summary>A hidden column draws neither its header nor its cells.</summary>
        Public Property Visible As Boolean = True
        Public ReadOnly Property HeaderStyle As New TableItemStyle()

        ''' <summary>Fills the column's cell of a row; the row is in the page and holds its data item.</summary>
        Friend MustOverride Sub InitializeCell(cell As TableCell, item As GridDataItem)

        ''' <summary>The text of a value: empty for none, an enum member's name, dates in the page's culture.</summary>
        Protected Shared Function FormatValue(value As Object, format As String) As String
            If value Is Nothing OrElse Convert.IsDBNull(value) Then Return String.Empty
            If Not String.IsNullOrEmpty(format) Then Return String.Format(CultureInfo.CurrentCulture, format, value)
            If TypeOf value Is Date AndAlso CDate(value) = Date.MinValue Then Return String.Empty
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class GridBoundColumn
        Inherits GridColumn

        Public Property DataField As String
        Public Property DataFormatString As String

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            cell.Text = HttpUtility.HtmlEncode(FormatValue(DataBinder.Eval(item.DataItem, Me.DataField), Me.DataFormatString))
        End Sub
    End Class

    Public Class GridHyperLinkColumn
        Inherits GridColumn

        Public Property DataTextField As String
        Public Property DataNavigateUrlFields As String()
        ''' <summary>The link; {0}, {1}... take the values of DataNavigateUrlFields.</summary>
        Public Property DataNavigateUrlFormatString As String

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            Dim values As Object() = Me.DataNavigateUrlFields.Select(Function(f) FormatValue(DataBinder.Eval(item.DataItem, f), Nothing)).ToArray()
            cell.Controls.Add(New HyperLink With {
                .Text = HttpUtility.HtmlEncode(FormatValue(DataBinder.Eval(item.DataItem, Me.DataTextField), Nothing)),
                .NavigateUrl = String.Format(CultureInfo.InvariantCulture, Me.DataNavigateUrlFormatString, values)})
        End Sub
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        ''' <summary>The field the column's filter and sorting go by; the template draws the cell.</summary>
        Public Property DataField As String
        Public Property ItemTemplate As ITemplate
        ''' <summary>The cell of a row being edited (the grid edits no row: kept only).</summary>
        Public Property EditItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            If Me.ItemTemplate IsNot Nothing Then Me.ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    ''' <summary>A check box in each row that selects it (GridDataItem.Selected).</summary>
    Public Class GridClientSelectColumn
        Inherits GridColumn

        Friend Const CheckBoxId As String = "SelectCheckBox"

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            cell.Controls.Add(New CheckBox With {.ID = CheckBoxId})
        End Sub
    End Class

    Public Enum GridFilterListOptions
        VaryByDataType
        VaryByDataTypeAllowCustom
    End Enum

    Public Enum GridKnownFunction
        NoFilter
    End Enum

    Public Enum GridForceExtractValues
        None
    End Enum

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
    End Class
End Namespace
