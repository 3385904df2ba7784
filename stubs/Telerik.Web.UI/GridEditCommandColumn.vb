' Stand-in for the UI library's edit column (Telerik.Web.UI.GridEditCommandColumn): a link in each row
' that raises the Edit command, which opens the grid's edit form for that row.
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class GridEditCommandColumn
        Inherits GridColumn

        Public Property EditText As String = "Edit"

        Friend Overrides Sub InitializeCell(cell As TableCell, item As GridDataItem)
            cell.Controls.Add(New LinkButton With {.ID = "EditButton", .Text = Me.EditText, .CommandName = "Edit", .CausesValidation = False})
        End Sub
    End Class
End Namespace
