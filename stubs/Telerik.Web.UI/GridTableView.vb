' Stand-in for the UI library's grid table (Telerik.Web.UI.GridTableView): the columns, data keys
' and rows of a grid's table, and the table settings its markup sets.
Namespace Telerik.Web.UI
    Public Class GridTableView
        Public ReadOnly Property Columns As New GridColumnCollection()
        ''' <summary>The fields whose values each row keeps (GridDataItem.GetDataKeyValue).</summary>
        Public Property DataKeyNames As String() = New String() {}
        ''' <summary>The rows of the page shown.</summary>
        Public ReadOnly Property Items As New List(Of GridDataItem)()
        Public Property NoMasterRecordsText As String = "No records to display."
        Public Property AllowNaturalSort As Boolean
        Public Property RetrieveAllDataFields As Boolean
        Public Property TableLayout As GridTableLayout
        Public Property GroupLoadMode As GridGroupLoadMode
        Public Property GridLines As System.Web.UI.WebControls.GridLines
        Public ReadOnly Property EditFormSettings As New GridEditFormSettings()
        Public Property CommandItemDisplay As GridCommandItemDisplay
        Public Property CurrentResetPageIndexAction As GridResetPageIndexAction
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
    End Class
End Namespace
