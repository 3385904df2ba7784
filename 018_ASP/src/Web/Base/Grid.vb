Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the grid (~/Interface/Base/UserControls/Grid/Grid.ascx): lists the stored
    ''' objects of the class DataSourceClass names (in DataSourceAssembly), a page at a time
    ''' (EnablePaging), sorted by the column whose header was clicked (EnableSorting), in the columns
    ''' the signed-in user chose for that class (GridSettingsDialog) or else those the class shows
    ''' (ObjectBase.GetGridColumns; headers in the request's language). Each text cell links to
    ''' OnRowClickUrl ({0}, {1}...: the row's DataKeyNames values, by default the object's id). A
    ''' column with a column control (GridColumnInfo.ControlPath) loads it into its cell of each row,
    ''' where Eval reads the row's object; a command a control in a row raises comes out as
    ''' ItemCommand. With EnableRowSelection each row has a check box (SelectedObjects). The tool bar
    ''' has New (CanAddNew, to AddNewUrl; $[name] in either address takes the request's query string
    ''' value of name), Refresh (EnableRefresh) and Grid Settings (EnableGridSettings). A page lists
    ''' only some of the objects by setting Filter. Like the markup, a page sets these on every
    ''' request, before the grid loads (in its own OnInit or OnLoad). A page that sets the grid's
    ''' edit form (Grid.MasterTableView.EditFormSettings.UserControlName) gets an Edit link in each
    ''' row and New opens that form for a new object.
    ''' </summary>
    Public Class Grid
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerGrid As RadAjaxManagerProxy
        Protected WithEvents RadScriptBlock1 As RadScriptBlock
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents ContainerBody As HtmlGenericControl
        Protected WithEvents WebGrid As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents HiddenFieldGridSettings As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldSelectedColumns As TCAdmin.SDK.Web.UI.HiddenField
        ''' <summary>The select-all check box the browser-side selection script names; the stand-in grid draws none.</summary>
        Protected ReadOnly SelectAllCheckBox As New System.Web.UI.WebControls.CheckBox()

        Private _objectType As Type
        Private _shownColumns As New List(Of GridColumnInfo)()
        Private _buttonNew As RadToolBarButton
        Private _buttonRefresh As RadToolBarButton
        Private _buttonSettings As RadToolBarButton

        Public Event ItemCommand As EventHandler(Of GridCommandEventArgs)

        Public Property DataSourceClass As String
        Public Property DataSourceAssembly As String = "TCAdmin.SDK"
        ''' <summary>Which of the class's objects the grid lists; all when not set.</summary>
        Public Property Filter As Predicate(Of ObjectBase)
        Public Property OnRowClickUrl As String
        Public Property DataKeyNames As String() = New String() {"Id"}
        Public Property AddNewUrl As String
        Public Property CanAddNew As Boolean
        Public Property EnablePaging As Boolean = True
        Public Property EnableSorting As Boolean = True
        Public Property EnableRefresh As Boolean = True
        Public Property EnableGridSettings As Boolean = True
        Public Property EnableRowSelection As Boolean
        Public Property EnableMultiRowSelection As Boolean
        Public Property EnableSelectAll As Boolean = True
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property EnableMaxHeight As Boolean
        ' Settings of the browser-side grid (filter row, grouping, export, cache, resizing, row
        ' click by postback, messages) that the stand-in grid has no use for.
        Public Property EnableFiltering As Boolean = True
        Public Property EnableGrouping As Boolean = True
        Public Property EnableExport As Boolean = True
        Public Property EnableCache As Boolean = True
        Public Property EnableAutoResize As Boolean
        Public Property PostBackOnRowClick As Boolean
        Public Property ShowCursorOnMouseOverRow As Boolean = True
        Public Property AlwaysShowMessage As Boolean = True

        ''' <summary>The grid's tool bar (new, refresh, settings and the buttons a page adds).</summary>
        Public ReadOnly Property ToolBar As RadToolBar
            Get
                Return TabToolBar1.ToolBar
            End Get
        End Property

        Public ReadOnly Property Grid As TCAdmin.SDK.Web.UI.RadGrid
            Get
                Return WebGrid
            End Get
        End Property

        ''' <summary>The objects of the rows whose check box is ticked.</summary>
        Public ReadOnly Property SelectedObjects As List(Of ObjectBase)
            Get
                Return WebGrid.SelectedItems.Select(Function(i) DirectCast(i.DataItem, ObjectBase)).ToList()
            End Get
        End Property

        ''' <summary>The control the browser-side script sizes the grid to.</summary>
        Protected ReadOnly Property ResizeParent As Control
            Get
                Return Me.Parent
            End Get
        End Property

        ''' <summary>The stored class of this name (in the assembly, else in any loaded one), or Nothing.</summary>
        Public Shared Function GetDataSourceType(className As String, Optional assemblyName As String = Nothing) As Type
            If String.IsNullOrEmpty(className) Then Return Nothing
            Dim found As Type = If(String.IsNullOrEmpty(assemblyName), Nothing, Type.GetType(className & ", " & assemblyName, False))
            If found Is Nothing Then found = AppDomain.CurrentDomain.GetAssemblies().Select(Function(a) a.GetType(className, False)).FirstOrDefault(Function(t) t IsNot Nothing)
            Return If(found IsNot Nothing AndAlso Not found.IsAbstract AndAlso GetType(ObjectBase).IsAssignableFrom(found), found, Nothing)
        End Function

        ''' <summary>The columns a grid of the class offers, their headers in the request's language.</summary>
        Public Shared Function GetColumns(objectType As Type) As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = DirectCast(Activator.CreateInstance(objectType), ObjectBase).GetGridColumns()
            columns.ForEach(Sub(c) c.HeaderText = TCAdmin.SDK.Web.Translations.Translate(TCAdmin.SDK.Web.Translations.ColumnKey(objectType.FullName, c.Name), c.HeaderText))
            Return columns
        End Function

        ''' <summary>The columns the signed-in user sees in a grid of the class: those the user chose, else those the class shows.</summary>
        Public Shared Function GetShownColumns(objectType As Type, className As String) As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = GetColumns(objectType)
            Dim user As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim chosen As String() = If(user Is Nothing, Nothing, GridColumnSettings.GetColumns(user.Id, className))
            Dim shown As List(Of GridColumnInfo) = If(chosen Is Nothing, Nothing, columns.FindAll(Function(c) chosen.Contains(c.Name)))
            Return If(shown IsNot Nothing AndAlso shown.Count > 0, shown, columns.FindAll(Function(c) c.Shown))
        End Function

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            TabToolBar1.ButtonSave.Visible = False
            TabToolBar1.ButtonDelete.Visible = False
            TabToolBar1.ButtonCancel.Visible = False
            _buttonNew = TabToolBar1.AddButton("New", "new", "TabToolBarNewButton")
            _buttonRefresh = TabToolBar1.AddButton("Refresh", "refresh", "TabToolBarRefreshButton")
            _buttonSettings = TabToolBar1.AddButton("Grid Settings", "settings", "TabToolBarInfoButton")
        End Sub

        ''' <summary>Sets the grid up and makes its columns, before the grid makes its rows.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            WebGrid.AllowPaging = Me.EnablePaging
            WebGrid.AllowSorting = Me.EnableSorting
            WebGrid.AllowFilteringByColumn = False
            WebGrid.ShowHeader = Me.ShowHeader
            WebGrid.ShowFooter = Me.ShowFooter
            Dim view As GridTableView = WebGrid.MasterTableView
            view.DataKeyNames = Me.DataKeyNames
            view.Columns.Clear()
            _objectType = GetDataSourceType(Me.DataSourceClass, Me.DataSourceAssembly)
            If _objectType Is Nothing Then Return
            If Me.EnableRowSelection Then view.Columns.Add(New GridClientSelectColumn With {.UniqueName = "Select"})
            If Me.HasEditForm Then view.Columns.Add(New GridEditCommandColumn With {.UniqueName = "Edit"})
            Dim rowUrl As String = If(String.IsNullOrEmpty(Me.OnRowClickUrl), Nothing, ResolveAddress(Me.OnRowClickUrl))
            _shownColumns = GetShownColumns(_objectType, Me.DataSourceClass)
            For Each column As GridColumnInfo In _shownColumns
                If column.ControlPath IsNot Nothing Then
                    view.Columns.Add(New GridTemplateColumn With {.UniqueName = column.Name, .HeaderText = column.HeaderText, .ItemTemplate = New ColumnControlTemplate(Me, column.ControlPath)})
                ElseIf rowUrl IsNot Nothing Then
                    view.Columns.Add(New GridHyperLinkColumn With {.UniqueName = column.Name, .HeaderText = column.HeaderText, .SortExpression = column.Name,
                        .DataTextField = column.Name, .DataNavigateUrlFields = view.DataKeyNames, .DataNavigateUrlFormatString = rowUrl})
                Else
                    view.Columns.Add(New GridBoundColumn With {.UniqueName = column.Name, .HeaderText = column.HeaderText, .SortExpression = column.Name, .DataField = column.Name})
                End If
            Next
        End Sub

        Private Sub WebGrid_NeedDataSource(sender As Object, e As EventArgs) Handles WebGrid.NeedDataSource
            Dim items As List(Of ObjectBase) = If(_objectType Is Nothing, New List(Of ObjectBase)(), ObjectBase.GetList(_objectType))
            WebGrid.DataSource = If(Me.Filter Is Nothing, items, items.FindAll(Me.Filter))
        End Sub

        Private ReadOnly Property HasEditForm As Boolean
            Get
                Return Not String.IsNullOrEmpty(WebGrid.MasterTableView.EditFormSettings.UserControlName)
            End Get
        End Property

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "new" OrElse Not Me.HasEditForm Then Return
            WebGrid.IsItemInserted = True
            WebGrid.EditIndex = -1
        End Sub

        Private Sub WebGrid_ItemCommand(sender As Object, e As GridCommandEventArgs) Handles WebGrid.ItemCommand
            RaiseEvent ItemCommand(Me, e)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim shown As String = String.Join(",", _shownColumns.Select(Function(c) c.Name))
            HiddenFieldSelectedColumns.Value = shown
            _buttonNew.Visible = Me.CanAddNew AndAlso (Not String.IsNullOrEmpty(Me.AddNewUrl) OrElse Me.HasEditForm)
            If _buttonNew.Visible AndAlso Not String.IsNullOrEmpty(Me.AddNewUrl) Then _buttonNew.NavigateUrl = ResolveAddress(Me.AddNewUrl)
            _buttonRefresh.Visible = Me.EnableRefresh
            _buttonSettings.Visible = Me.EnableGridSettings AndAlso _objectType IsNot Nothing
            _buttonSettings.NavigateUrl = Me.ResolveUrl(String.Format("~/Interface/Base/GridSettingsDialog.aspx?class={0}&selected_columns={1}&ReturnUrl={2}",
                HttpUtility.UrlEncode(Me.DataSourceClass), HttpUtility.UrlEncode(shown), HttpUtility.UrlEncode(Me.Request.RawUrl)))
        End Sub

        ''' <summary>The address with each $[name] replaced by the request's query string value of name, relative to the page.</summary>
        Private Function ResolveAddress(address As String) As String
            address = Regex.Replace(address, "\$\[(\w+)\]", Function(m) HttpUtility.UrlEncode(If(Me.Request.QueryString(m.Groups(1).Value), String.Empty)))
            Return Me.Page.ResolveUrl(address)
        End Function

        ''' <summary>Loads a column control into the column's cell of a row.</summary>
        Private Class ColumnControlTemplate
            Implements ITemplate

            Private ReadOnly _owner As TemplateControl
            Private ReadOnly _path As String

            Public Sub New(owner As TemplateControl, path As String)
                _owner = owner
                _path = path
            End Sub

            Public Sub InstantiateIn(container As Control) Implements ITemplate.InstantiateIn
                container.Controls.Add(_owner.LoadControl(_path))
            End Sub
        End Class
    End Class
End Namespace
