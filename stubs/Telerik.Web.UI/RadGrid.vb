' Stand-in for the UI library's grid (Telerik.Web.UI.RadGrid, GridCommandEventArgs): a plain HTML
' table of the items of its data source, a page at a time, with header links that sort and pager
' links that change the page; both post back, and the page and sort are kept in view state. The
' rows are made again on every request from the data the NeedDataSource handler gives: on a
' postback before the postback events (so the controls in the rows get their posted data and
' events) and again before the grid is drawn (so it shows the data as the events left it). With
' MasterTableView.EditFormSettings.UserControlName set, the Edit command of a row (EditIndex) and
' InitInsert (IsItemInserted) open that control as the row's form (GridEditFormItem), and its Update,
' PerformInsert, Delete and Cancel commands close it again unless the handler cancels them or the
' page is not valid.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadGrid
        Inherits SkinnedControl
        Implements IPostBackEventHandler, INamingContainer

        Private Shared ReadOnly ValueComparer As IComparer(Of Object) = Comparer(Of Object).Create(AddressOf CompareValues)
        Private _itemCount As Integer
        Private _editForm As Control
        Private _editFormKey As String

        Public Property ImagesPath As String
        Public Property GridLines As GridLines
        Public Property AllowSorting As Boolean
        Public Property AllowFilteringByColumn As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property ShowFooter As Boolean
        Public Property AllowPaging As Boolean
        Public Property AllowMultiRowSelection As Boolean
        Public Property AutoGenerateColumns As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property ShowHeader As Boolean = True
        Public Property PageSize As Integer = 10
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings()
        Public ReadOnly Property MasterTableView As New GridTableView()
        Public ReadOnly Property PagerStyle As New GridPagerStyle()
        Public ReadOnly Property ClientSettings As New GridClientSettings()
        ''' <summary>The items to show; the NeedDataSource handler sets it.</summary>
        Public Property DataSource As IEnumerable

        ''' <summary>Raised when the grid makes its rows: the handler sets DataSource.</summary>
        Public Event NeedDataSource As EventHandler
        ''' <summary>Raised when a control in a row raises a command (a button with a CommandName).</summary>
        Public Event ItemCommand As EventHandler(Of GridCommandEventArgs)

        Public Property CurrentPageIndex As Integer
            Get
                Return CInt(If(Me.ViewState("CurrentPageIndex"), 0))
            End Get
            Set(value As Integer)
                Me.ViewState("CurrentPageIndex") = value
            End Set
        End Property

        ''' <summary>The SortExpression of the column the rows are sorted by, or none.</summary>
        Public Property SortExpression As String
            Get
                Return CStr(Me.ViewState("SortExpression"))
            End Get
            Set(value As String)
                Me.ViewState("SortExpression") = value
            End Set
        End Property

        ''' <summary>The index on the page of the row whose edit form is open; -1: none.</summary>
        Public Property EditIndex As Integer
            Get
                Return CInt(If(Me.ViewState("EditIndex"), -1))
            End Get
            Set(value As Integer)
                Me.ViewState("EditIndex") = value
            End Set
        End Property

        ''' <summary>Whether the edit form of a new row is open.</summary>
        Public Property IsItemInserted As Boolean
            Get
                Return CBool(If(Me.ViewState("IsItemInserted"), False))
            End Get
            Set(value As Boolean)
                Me.ViewState("IsItemInserted") = value
            End Set
        End Property

        Public Property SortDescending As Boolean
            Get
                Return CBool(If(Me.ViewState("SortDescending"), False))
            End Get
            Set(value As Boolean)
                Me.ViewState("SortDescending") = value
            End Set
        End Property

        ''' <summary>Paging and sorting are on when the grid or its table view allows them.</summary>
        Private ReadOnly Property Paging As Boolean
            Get
                Return Me.AllowPaging OrElse Me.MasterTableView.AllowPaging
            End Get
        End Property

        Private ReadOnly Property Sorting As Boolean
            Get
                Return Me.AllowSorting OrElse Me.MasterTableView.AllowSorting
            End Get
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return If(Me.Paging, Math.Max(1, (_itemCount + Me.PageSize - 1) \ Me.PageSize), 1)
            End Get
        End Property

        Public ReadOnly Property SelectedItems As List(Of GridDataItem)
            Get
                Return Me.MasterTableView.Items.Where(Function(i) i.Selected).ToList()
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.Page.IsPostBack Then BindRows()
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.Page.ClientScript.GetPostBackEventReference(Me, String.Empty)
            BindRows()
        End Sub

        Private Sub BindRows()
            RaiseEvent NeedDataSource(Me, EventArgs.Empty)
            If Me.DataSource IsNot Nothing Then Me.DataBind()
        End Sub

        ''' <summary>Makes the rows of the current page from DataSource, sorted; rows that were selected stay selected.</summary>
        Public Overrides Sub DataBind()
            Dim view As GridTableView = Me.MasterTableView
            Dim keyName As String = view.DataKeyNames.FirstOrDefault()
            Dim selected As New HashSet(Of String)(From i In view.Items Where keyName IsNot Nothing AndAlso i.Selected Select KeyText(i, keyName))
            Dim items As IEnumerable(Of Object) = Me.DataSource.Cast(Of Object)()
            Dim sortField As String = Me.SortExpression
            If Me.Sorting AndAlso Not String.IsNullOrEmpty(sortField) Then
                Dim key As Func(Of Object, Object) = Function(o) DataBinder.Eval(o, sortField)
                items = If(Me.SortDescending, items.OrderByDescending(key, ValueComparer), items.OrderBy(key, ValueComparer))
            End If
            Dim list As List(Of Object) = items.ToList()
            _itemCount = list.Count
            Me.CurrentPageIndex = Math.Max(0, Math.Min(Me.CurrentPageIndex, Me.PageCount - 1))
            Dim first As Integer = If(Me.Paging, Me.CurrentPageIndex * Me.PageSize, 0)
            Dim count As Integer = If(Me.Paging, Math.Min(Me.PageSize, list.Count - first), list.Count)
            Me.Controls.Clear()
            view.Items.Clear()
            For i As Integer = 0 To count - 1
                Dim item As New GridDataItem(list(first + i), first + i, i) With {.CssClass = If(i Mod 2 = 0, "rgRow", "rgAltRow")}
                Me.Controls.Add(item)
                view.Items.Add(item)
                item.Initialize(view.Columns, view.DataKeyNames)
                If keyName IsNot Nothing AndAlso selected.Contains(KeyText(item, keyName)) Then item.Selected = True
            Next
            AddEditForm(view, list, first, count)
        End Sub

        ''' <summary>Adds the open edit form: first for a new row, else after its row; the same form control while the same row stays open.</summary>
        Private Sub AddEditForm(view As GridTableView, list As List(Of Object), first As Integer, count As Integer)
            Dim path As String = view.EditFormSettings.UserControlName
            Dim index As Integer = If(Me.IsItemInserted, -1, Me.EditIndex)
            Dim key As String = If(String.IsNullOrEmpty(path) OrElse (Not Me.IsItemInserted AndAlso (index < 0 OrElse index >= count)), Nothing, index.ToString(CultureInfo.InvariantCulture))
            Dim isNew As Boolean = key <> _editFormKey OrElse _editForm Is Nothing
            _editFormKey = key
            If key Is Nothing Then
                _editForm = Nothing
                Return
            End If
            If isNew Then
                _editForm = Me.Page.LoadControl(path)
                _editForm.ID = "Form"
            End If
            Dim item As New GridEditFormItem(If(index < 0, Nothing, list(first + index)), first + index, index)
            Me.Controls.AddAt(index + 1, item)
            item.Initialize(view.Columns.Count, _editForm, isNew)
        End Sub

        Private Shared Function KeyText(item As GridDataItem, keyName As String) As String
            Return Convert.ToString(item.GetDataKeyValue(keyName), CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Empty values first, text without regard to case, other values by their own order.</summary>
        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            If Convert.IsDBNull(a) Then a = Nothing
            If Convert.IsDBNull(b) Then b = Nothing
            If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, If(b Is Nothing, 0, -1), 1)
            If TypeOf a Is String OrElse TypeOf b Is String Then Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
            Return Comparer.Default.Compare(a, b)
        End Function

        ''' <summary>"Page$n" shows page n (from 0); "Sort$field" sorts by the field, the other way round when it already is.</summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = If(eventArgument, String.Empty).Split(New Char() {"$"c}, 2)
            If parts.Length < 2 Then Return
            Dim index As Integer
            If parts(0) = "Page" AndAlso Integer.TryParse(parts(1), index) Then
                Me.CurrentPageIndex = Math.Max(0, index)
            ElseIf parts(0) = "Sort" AndAlso Me.Sorting Then
                Me.SortDescending = parts(1) = Me.SortExpression AndAlso Not Me.SortDescending
                Me.SortExpression = parts(1)
            End If
        End Sub

        Protected Overrides Function OnBubbleEvent(source As Object, args As EventArgs) As Boolean
            Dim command As CommandEventArgs = TryCast(args, CommandEventArgs)
            If command Is Nothing Then Return False
            Dim control As Control = TryCast(source, Control)
            While control IsNot Nothing AndAlso Not TypeOf control Is GridDataItem
                control = control.Parent
            End While
            Dim item As GridDataItem = DirectCast(control, GridDataItem)
            Dim commandArgs As New GridCommandEventArgs(item, source, command)
            Select Case command.CommandName
                Case "Edit"
                    Me.IsItemInserted = False
                    Me.EditIndex = item.ItemIndex
                Case "InitInsert"
                    Me.IsItemInserted = True
                    Me.EditIndex = -1
            End Select
            RaiseEvent ItemCommand(Me, commandArgs)
            Dim closes As Boolean = command.CommandName = "Cancel" OrElse
                ({"Update", "PerformInsert", "Delete"}.Contains(command.CommandName) AndAlso Me.Page.Validators.Cast(Of IValidator)().All(Function(v) v.IsValid) AndAlso Not commandArgs.Canceled)
            If closes Then
                Me.IsItemInserted = False
                Me.EditIndex = -1
            End If
            Return True
        End Function

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim columns As GridColumnCollection = Me.MasterTableView.Columns
            Me.CssClass = "RadGrid RadGrid_" & Me.Skin
            Me.RenderBeginTag(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgMasterTable")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            If Me.ShowHeader Then
                writer.RenderBeginTag(HtmlTextWriterTag.Thead)
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                For Each column As GridColumn In columns
                    If Not column.Visible Then Continue For
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgHeader")
                    writer.RenderBeginTag(HtmlTextWriterTag.Th)
                    If Me.Sorting AndAlso Not String.IsNullOrEmpty(column.SortExpression) Then
                        Dim sorted As Boolean = column.SortExpression = Me.SortExpression
                        RenderLink(writer, "Sort$" & column.SortExpression, column.HeaderText & If(sorted, If(Me.SortDescending, " ▼", " ▲"), String.Empty))
                    Else
                        writer.WriteEncodedText(If(column.HeaderText, String.Empty))
                    End If
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
                writer.RenderEndTag()
            End If
            writer.RenderBeginTag(HtmlTextWriterTag.Tbody)
            If Me.Controls.Count = 0 Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgNoRecords")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, Math.Max(1, columns.Count).ToString(CultureInfo.InvariantCulture))
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.WriteEncodedText(Me.MasterTableView.NoMasterRecordsText)
                writer.RenderEndTag()
                writer.RenderEndTag()
            Else
                Me.RenderChildren(writer)
            End If
            writer.RenderEndTag()
            If Me.Paging AndAlso (Me.PageCount > 1 OrElse Me.PagerStyle.AlwaysVisible) Then RenderPager(writer, Math.Max(1, columns.Count))
            writer.RenderEndTag()
            Me.RenderEndTag(writer)
        End Sub

        ''' <summary>Links to the previous page, each page and the next page, and the count of pages and items.</summary>
        Private Sub RenderPager(writer As HtmlTextWriter, columnCount As Integer)
            Dim current As Integer = Me.CurrentPageIndex
            writer.RenderBeginTag(HtmlTextWriterTag.Tfoot)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgPager")
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            writer.AddAttribute(HtmlTextWriterAttribute.Colspan, columnCount.ToString(CultureInfo.InvariantCulture))
            writer.RenderBeginTag(HtmlTextWriterTag.Td)
            If current > 0 Then RenderLink(writer, "Page$" & (current - 1), "<")
            For page As Integer = 0 To Me.PageCount - 1
                writer.Write(" ")
                If page = current Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgCurrentPage")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                    writer.Write(page + 1)
                    writer.RenderEndTag()
                Else
                    RenderLink(writer, "Page$" & page, (page + 1).ToString(CultureInfo.InvariantCulture))
                End If
            Next
            writer.Write(" ")
            If current < Me.PageCount - 1 Then RenderLink(writer, "Page$" & (current + 1), ">")
            writer.WriteEncodedText(String.Format(CultureInfo.CurrentCulture, "  Page {0} of {1}, {2} items", current + 1, Me.PageCount, _itemCount))
            writer.RenderEndTag()
            writer.RenderEndTag()
            writer.RenderEndTag()
        End Sub

        Private Sub RenderLink(writer As HtmlTextWriter, argument As String, text As String)
            writer.AddAttribute(HtmlTextWriterAttribute.Href, Me.Page.ClientScript.GetPostBackClientHyperlink(Me, argument))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.WriteEncodedText(If(text, String.Empty))
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class GridCommandEventArgs
        Inherits CommandEventArgs

        Public Sub New(item As GridDataItem, commandSource As Object, command As CommandEventArgs)
            MyBase.New(command)
            Me.Item = item
            Me.CommandSource = commandSource
        End Sub

        ''' <summary>The row whose control raised the command.</summary>
        Public ReadOnly Property Item As GridDataItem
        Public ReadOnly Property CommandSource As Object
        ''' <summary>Set by a handler of Update, PerformInsert or Delete to keep the edit form open.</summary>
        Public Property Canceled As Boolean
    End Class
End Namespace
