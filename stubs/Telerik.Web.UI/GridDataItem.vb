' Stand-in for the UI library's grid row (Telerik.Web.UI.GridDataItem): a table row with one cell
' per column, bound to one data item (which Eval in its cells' controls reads), with the values of
' its data keys and its selection.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    ''' <summary>A row of a grid (Telerik.Web.UI.GridItem); the data rows are GridDataItems.</summary>
    Public MustInherit Class GridItem
        Inherits TableRow
    End Class

    Public Class GridDataItem
        Inherits GridItem
        Implements INamingContainer, IDataItemContainer

        Private ReadOnly _keys As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _cells As New Dictionary(Of String, TableCell)()
        Private _dataItemIndex As Integer
        Private _itemIndex As Integer

        Friend Sub New(dataItem As Object, dataItemIndex As Integer, itemIndex As Integer)
            Me.DataItem = dataItem
            _dataItemIndex = dataItemIndex
            _itemIndex = itemIndex
            Me.ID = "r" & itemIndex
            Me.EnableViewState = False
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return _dataItemIndex
            End Get
        End Property

        ''' <summary>The row's index on the page shown.</summary>
        Public ReadOnly Property ItemIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return _itemIndex
            End Get
        End Property

        ''' <summary>The cell of the column with this unique name.</summary>
        Default Public ReadOnly Property Item(columnUniqueName As String) As TableCell
            Get
                Return _cells(columnUniqueName)
            End Get
        End Property

        ''' <summary>The value of one of the table view's DataKeyNames for this row.</summary>
        Public Function GetDataKeyValue(keyName As String) As Object
            Dim value As Object = Nothing
            _keys.TryGetValue(keyName, value)
            Return value
        End Function

        ''' <summary>Whether the row's selection check box is ticked (False without a GridClientSelectColumn).</summary>
        Public Property Selected As Boolean
            Get
                Dim box As CheckBox = TryCast(Me.FindControl(GridClientSelectColumn.CheckBoxId), CheckBox)
                Return box IsNot Nothing AndAlso box.Checked
            End Get
            Set(value As Boolean)
                Dim box As CheckBox = TryCast(Me.FindControl(GridClientSelectColumn.CheckBoxId), CheckBox)
                If box IsNot Nothing Then box.Checked = value
            End Set
        End Property

        ''' <summary>Makes the cells (the row is already in the grid), keeps the key values and binds the cells' controls.</summary>
        Friend Sub Initialize(columns As IEnumerable(Of GridColumn), keyNames As String())
            For Each name As String In If(keyNames, New String() {})
                _keys(name) = DataBinder.Eval(Me.DataItem, name)
            Next
            For Each column As GridColumn In columns
                Dim cell As New TableCell With {.Visible = column.Visible}
                Me.Cells.Add(cell)
                If Not String.IsNullOrEmpty(column.UniqueName) Then _cells(column.UniqueName) = cell
                column.InitializeCell(cell, Me)
            Next
            Me.DataBind()
        End Sub
    End Class
End Namespace
