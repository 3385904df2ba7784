Imports TCAdmin.SDK.Objects
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the grid settings (~/Interface/Base/UserControls/Grid/GridSettingsDialog.ascx):
    ''' a check box for each column that the grids of a class (query string "class") offer, ticked
    ''' for those shown ("selected_columns", else those the signed-in user sees). Save keeps the
    ''' columns ticked for that user and class, then goes back to ReturnUrl when one is given.
    ''' </summary>
    Public Class GridSettingsDialog1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadScriptBlock1 As RadScriptBlock
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents LabelMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadTreeViewDatasourceColumns As RadTreeView

        Private _className As String
        Private _columns As New List(Of GridColumnInfo)()

        ''' <summary>Makes the nodes on every request, before the tree loads the posted check boxes.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            TabToolBar1.ButtonDelete.Visible = False
            _className = Me.Request.QueryString("class")
            Dim objectType As Type = Grid.GetDataSourceType(_className)
            If objectType Is Nothing Then
                LabelMessage.Text = "There is no such grid."
                TabToolBar1.ButtonSave.Visible = False
                Return
            End If
            _columns = Grid.GetColumns(objectType)
            Dim selected As String = Me.Request.QueryString("selected_columns")
            Dim shown As IEnumerable(Of String) = If(String.IsNullOrEmpty(selected), Grid.GetShownColumns(objectType, _className).Select(Function(c) c.Name), selected.Split(","c))
            For Each column As GridColumnInfo In _columns
                RadTreeViewDatasourceColumns.Nodes.Add(New RadTreeNode(column.HeaderText, column.Name) With {.Checked = shown.Contains(column.Name)})
            Next
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _columns.Count = 0 Then Return
            Dim chosen As String() = RadTreeViewDatasourceColumns.Nodes.Where(Function(n) n.Checked).Select(Function(n) n.Value).ToArray()
            If chosen.Length = 0 Then
                TabToolBar1.ShowError("Choose at least one column.")
                Return
            End If
            GridColumnSettings.SetColumns(TCAdmin.SDK.Web.Session.GetCurrentUser().Id, _className, chosen)
            If Not String.IsNullOrEmpty(Me.Request.QueryString("ReturnUrl")) Then Me.Response.Redirect(TCAdmin.SDK.Web.Session.GetReturnUrl())
            TabToolBar1.ShowInformation("The grid settings have been saved.")
        End Sub
    End Class
End Namespace
