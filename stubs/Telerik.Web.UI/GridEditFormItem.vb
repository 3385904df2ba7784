' Stand-in for the UI library's edit form row (Telerik.Web.UI.GridEditFormItem): a row of one cell
' across the grid holding the user control of GridEditFormSettings.UserControlName, for the row being
' edited (its data item) or for a new one (no data item). The control reads DataItem from its naming
' container, this row; its buttons' commands (Update, PerformInsert, Delete, Cancel) come out as the
' grid's ItemCommand with this row.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class GridEditFormItem
        Inherits GridDataItem

        Friend Sub New(dataItem As Object, dataItemIndex As Integer, itemIndex As Integer)
            MyBase.New(dataItem, dataItemIndex, itemIndex)
            Me.ID = "EditForm"
        End Sub

        ''' <summary>Whether the form is for a new row.</summary>
        Public ReadOnly Property IsInsertItem As Boolean
            Get
                Return Me.DataItem Is Nothing
            End Get
        End Property

        ''' <summary>The user control of the form.</summary>
        Public Property EditFormControl As Control

        ''' <summary>Puts the form's control in the row's cell; binds it when it is new (a kept one keeps what was entered).</summary>
        Friend Sub Initialize(columnCount As Integer, form As Control, isNew As Boolean)
            Dim cell As New TableCell With {.ColumnSpan = Math.Max(1, columnCount), .CssClass = "rgEditForm"}
            Me.Cells.Add(cell)
            Me.EditFormControl = form
            cell.Controls.Add(form)
            If isNew Then Me.DataBind()
        End Sub
    End Class
End Namespace
