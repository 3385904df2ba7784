Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web.FileSystemBrowser
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the server file system browser
    ''' (~/Interface/Base/UserControls/ObjectSelection/ServerFileSystemBrowser.ascx): the folders (and,
    ''' with BrowserMode SelectFile, the files) of the disk of the server of ?serverid= (else the
    ''' master), as its monitor lists them. A click on a folder selects it and opens it, the folders on
    ''' the way staying open; hidden entries show when asked. Save hands the selected path to the
    ''' window that opened the dialog.
    ''' </summary>
    Public Class ServerFileSystemBrowser
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadScriptBlock1 As RadScriptBlock
        Protected WithEvents RadAjaxManager1 As RadAjaxManagerProxy
        Protected WithEvents HiddenFieldSelectedValue As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents CheckBoxShowHidden As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents t As RadTreeView
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Public Property BrowserMode As ServerBrowserMode

        Private _monitor As TCAdmin.SDK.ServerMonitor

        ''' <summary>Whether the show-hidden check box is left out.</summary>
        Protected Function DisableHiddenFiles() As Boolean
            Return False
        End Function

        ''' <summary>Makes the nodes as the page last drew them (from the posted selection), before the tree loads the click.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            Me.CheckBoxShowHidden.Text = "Show hidden files"
            Dim id As Integer
            Dim server As Server = If(Integer.TryParse(Me.Request.QueryString("serverid"), id), ObjectBase.GetById(Of Server)(id), ObjectBase.GetList(Of Server)().Find(Function(s) s.IsMaster))
            If server Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            _monitor = server.GetMonitor()
            BuildTree(If(Me.Request.Form(Me.HiddenFieldSelectedValue.UniqueID), String.Empty), Me.Request.Form(Me.CheckBoxShowHidden.UniqueID) IsNot Nothing)
        End Sub

        Private Sub t_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles t.NodeClick
            Me.HiddenFieldSelectedValue.Value = e.Node.Value
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _monitor IsNot Nothing Then BuildTree(Me.HiddenFieldSelectedValue.Value, Me.CheckBoxShowHidden.Checked)
        End Sub

        ''' <summary>The root with its entries, and the entries of each folder on the way to the selected path.</summary>
        Private Sub BuildTree(selected As String, includeHidden As Boolean)
            Me.t.Nodes.Clear()
            Dim root As New RadTreeNode(_monitor.GetRoot(), _monitor.GetRoot())
            Me.t.Nodes.Add(root)
            AddEntries(root, selected, includeHidden)
        End Sub

        Private Sub AddEntries(folder As RadTreeNode, selected As String, includeHidden As Boolean)
            For Each name As String In _monitor.GetDirectories(folder.Value, includeHidden)
                Dim node As New RadTreeNode(name, _monitor.Combine(folder.Value, name))
                folder.Nodes.Add(node)
                If selected = node.Value OrElse selected.StartsWith(_monitor.Combine(node.Value, String.Empty), StringComparison.Ordinal) Then AddEntries(node, selected, includeHidden)
            Next
            If Me.BrowserMode <> ServerBrowserMode.SelectFile Then Return
            For Each name As String In _monitor.GetFiles(folder.Value, includeHidden)
                folder.Nodes.Add(New RadTreeNode(name, _monitor.Combine(folder.Value, name)))
            Next
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _monitor Is Nothing Then Return
            Dim selected As String = Me.HiddenFieldSelectedValue.Value
            If String.IsNullOrEmpty(selected) Then
                Me.TabToolBar1.ShowError(If(Me.BrowserMode = ServerBrowserMode.SelectFile, "Choose a file.", "Choose a folder."))
                Return
            End If
            Me.TabToolBar1.ShowInformation(selected)
            Me.Page.ClientScript.RegisterStartupScript(Me.GetType(), "Close", "if (typeof GetRadWindow == 'function') GetRadWindow().close(" & System.Web.HttpUtility.JavaScriptStringEncode(selected, True) & ");", True)
        End Sub
    End Class
End Namespace
