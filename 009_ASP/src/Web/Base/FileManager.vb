Imports System.Collections.Specialized
Imports System.Web
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the file manager (~/Interface/Base/UserControls/FileManager/FileManager.ascx):
    ''' the folders and files of a folder of a server (RootDirectory on the server of ServerId, through
    ''' its monitor) and of its subfolders, never above it. The tree and a folder's link (or "..")
    ''' open a folder; the tool bar refreshes, makes a folder (named in HiddenFieldRename, the
    ''' prompt's answer), deletes the rows ticked and opens the upload form; a row's buttons edit a
    ''' text file in the editor (Save writes it), rename it (to HiddenFieldRename) and download it.
    ''' What the host's Settings (FileManagerSettings) allow: the editable extensions up to the size
    ''' (KB), downloads and uploads. Downloads and uploads go through the public file-system pages
    ''' (~/Public/FileSystem/Download.aspx, Upload.aspx), the file or folder handed over to them.
    ''' </summary>
    Public Class FileManager
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As RadAjaxManagerProxy
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents FolderBrowser As RadTreeView
        Protected WithEvents RadPaneLeft As RadPane
        Protected WithEvents RadSplitBar1 As RadSplitBar
        Protected WithEvents UnSelectableItems As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldRename As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents FolderContents As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents TextBoxEditor As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PanelContents As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPaneRight As RadPane
        Protected WithEvents RadSplitter1 As RadSplitter
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As RadScriptBlock

        Protected ReadOnly Property ToolTip_Edit As String = "Edit"
        Protected ReadOnly Property ToolTip_Rename As String = "Rename"
        Protected ReadOnly Property ToolTip_Download As String = "Download"
        Protected ReadOnly Property ToolTip_Extract As String = "Extract"
        Protected ReadOnly Property ToolTip_Favorite As String = "Add to favorites"
        Protected ReadOnly Property ToolTip_RemoveFavorite As String = "Remove from favorites"
        Protected ReadOnly Property Message_Rename As String = "Enter the new name:"

        ''' <summary>The server whose files are managed (set by the host before Load).</summary>
        Public Property ServerId As Integer
        ''' <summary>The folder of the server that the file manager opens and stays in.</summary>
        Public Property RootDirectory As String
        ''' <summary>What is allowed, as FileManagerSettings keeps it.</summary>
        Public Property Settings As String

        Private _monitor As TCAdmin.SDK.ServerMonitor

        ''' <summary>The folder shown, relative to the root ("" is the root; "/" between folders).</summary>
        Private Property CurrentFolder As String
            Get
                Return If(CStr(Me.ViewState("CurrentFolder")), String.Empty)
            End Get
            Set(value As String)
                Me.ViewState("CurrentFolder") = value
            End Set
        End Property

        ''' <summary>The file in the editor (its path on the server), or Nothing.</summary>
        Private Property EditedFile As String
            Get
                Return CStr(Me.ViewState("EditedFile"))
            End Get
            Set(value As String)
                Me.ViewState("EditedFile") = value
            End Set
        End Property

        Private ReadOnly Property Setting(name As String) As String
            Get
                Return If(HttpUtility.ParseQueryString(If(Me.Settings, String.Empty))(name), String.Empty)
            End Get
        End Property

        Private ReadOnly Property Allows(checkBox As String) As Boolean
            Get
                Return Me.Setting(checkBox) = Boolean.TrueString
            End Get
        End Property

        ''' <summary>A path on the server from a path relative to the root.</summary>
        Private Function FullPath(relative As String) As String
            Dim result As String = Me.RootDirectory
            For Each part As String In relative.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                result = _monitor.Combine(result, part)
            Next
            Return result
        End Function

        ''' <summary>The path relative to the root of a path on the server, or Nothing when it is not in the root.</summary>
        Private Function RelativePath(full As String) As String
            Dim root As String = Me.RootDirectory.TrimEnd("\"c, "/"c)
            If full Is Nothing OrElse Not (full = root OrElse full.StartsWith(root & "/") OrElse full.StartsWith(root & "\")) Then Return Nothing
            Return full.Substring(root.Length).Replace("\"c, "/"c).Trim("/"c)
        End Function

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.AddButton("Refresh", "Refresh", "TabToolBarRefreshButton")
            Me.TabToolBar1.AddButton("New Folder", "NewFolder", "TabToolBarNewFolderButton")
            Me.TabToolBar1.AddButton("Upload", "Upload", "TabToolBarUploadButton")
            AddHandler Me.FolderContents.NeedDataSource, AddressOf FolderContents_NeedDataSource
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim server As TCAdmin.SDK.Objects.Server = If(String.IsNullOrEmpty(Me.RootDirectory), Nothing, TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Server)(Me.ServerId))
            Me.PanelContainer.Visible = server IsNot Nothing
            If server Is Nothing Then Return
            _monitor = server.GetMonitor()
            _monitor.CreateDirectory(Me.RootDirectory)
            If Not _monitor.DirectoryExists(FullPath(Me.CurrentFolder)) Then Me.CurrentFolder = String.Empty
            ShowFolders()
        End Sub

        ''' <summary>The tree: the root, the folders down to the one shown, and the folders in it.</summary>
        Private Sub ShowFolders()
            Me.FolderBrowser.Nodes.Clear()
            Dim node As New RadTreeNode("/", String.Empty) With {.Expanded = True}
            Me.FolderBrowser.Nodes.Add(node)
            Dim path As String = String.Empty
            For Each part As String In Me.CurrentFolder.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                path = If(path.Length = 0, part, path & "/" & part)
                Dim child As New RadTreeNode(part, path) With {.Expanded = True}
                node.Nodes.Add(child)
                node = child
            Next
            node.Selected = True
            For Each name As String In _monitor.GetDirectories(FullPath(Me.CurrentFolder), True)
                node.Nodes.Add(New RadTreeNode(name, If(path.Length = 0, name, path & "/" & name)))
            Next
        End Sub

        Private Sub OpenFolder(relative As String)
            If relative Is Nothing OrElse Not _monitor.DirectoryExists(FullPath(relative)) Then Return
            Me.CurrentFolder = relative
            Me.FolderContents.CurrentPageIndex = 0
            ShowFolders()
        End Sub

        ''' <summary>The folder's entries, after ".." (the parent, not selectable) below the root.</summary>
        Private Sub FolderContents_NeedDataSource(sender As Object, e As EventArgs)
            If _monitor Is Nothing Then
                Me.FolderContents.DataSource = New List(Of Object)()
                Return
            End If
            Dim rows As New List(Of Object)()
            Dim folder As String = FullPath(Me.CurrentFolder)
            If Me.CurrentFolder.Length > 0 Then
                Dim parent As String = Me.CurrentFolder.Substring(0, Math.Max(0, Me.CurrentFolder.LastIndexOf("/"c)))
                rows.Add(Row("..", FullPath(parent), True, 0, Nothing))
            End If
            Me.UnSelectableItems.Value = If(rows.Count > 0, "0", String.Empty)
            For Each entry As IO.FileSystemInfo In _monitor.GetEntries(folder)
                Dim file As IO.FileInfo = TryCast(entry, IO.FileInfo)
                rows.Add(Row(entry.Name, _monitor.Combine(folder, entry.Name), file Is Nothing, If(file Is Nothing, 0, file.Length), entry))
            Next
            Me.FolderContents.DataSource = rows
        End Sub

        Private Shared Function Row(name As String, fullName As String, isDirectory As Boolean, length As Long, entry As IO.FileSystemInfo) As Object
            Return New With {.Name = name, .FullName = fullName, .IsDirectory = isDirectory, .LengthBytes = length,
                .Length = If(isDirectory, String.Empty, String.Format("{0:N0} KB", Math.Ceiling(length / 1024.0))),
                .IconImage = If(isDirectory, "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarNewFolder.png", "~/App_Themes/Default/Images/ControlPanel/Other/Edit.png"),
                .CreationTimeUtc = If(entry Is Nothing, CType(Nothing, Date?), entry.CreationTimeUtc), .LastWriteTimeUtc = If(entry Is Nothing, CType(Nothing, Date?), entry.LastWriteTimeUtc)}
        End Function

        Private Sub FolderBrowser_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles FolderBrowser.NodeClick
            OpenFolder(e.Node.Value)
        End Sub

        Protected Sub GridLinkButtonLoad(sender As Object, e As EventArgs)
        End Sub

        Protected Sub GridImageButtonClick(sender As Object, e As System.Web.UI.ImageClickEventArgs)
            OpenFolder(RelativePath(DirectCast(sender, System.Web.UI.WebControls.ImageButton).CommandArgument))
        End Sub

        Protected Sub GridLinkButtonClick(sender As Object, e As EventArgs)
            OpenFolder(RelativePath(DirectCast(sender, System.Web.UI.WebControls.LinkButton).CommandArgument))
        End Sub

        ''' <summary>A row's Rename and Cancel in its edit templates: the grid stand-in has no edit mode, so Rename asks by prompt (ImageButtonProcessAction).</summary>
        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
        End Sub

        ''' <summary>Whether the settings let the file be edited: its extension among the editable ones, its size within the limit (KB; none: any; 0: no file).</summary>
        Private Function IsEditable(name As String, length As Long) As Boolean
            Dim extension As String = IO.Path.GetExtension(name).TrimStart("."c)
            Dim editable As String() = Me.Setting("EditExtensions").Split({","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) x.Trim().TrimStart("*"c, "."c)).ToArray()
            Dim maxSize As Double
            Dim limited As Boolean = Double.TryParse(Me.Setting("MaxEditableSize"), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, maxSize)
            Return editable.Contains(extension, StringComparer.OrdinalIgnoreCase) AndAlso (Not limited OrElse (maxSize > 0 AndAlso length <= maxSize * 1024))
        End Function

        ''' <summary>A row's action button: its file or folder as its argument, shown where the entry and the settings allow it.</summary>
        Protected Sub ImageButtonActionLoad(sender As Object, e As EventArgs)
            Dim button As System.Web.UI.WebControls.ImageButton = DirectCast(sender, System.Web.UI.WebControls.ImageButton)
            Dim item As Object = DirectCast(button.NamingContainer, GridDataItem).DataItem
            Dim name As String = CStr(System.Web.UI.DataBinder.Eval(item, "Name"))
            Dim isFile As Boolean = Not CBool(System.Web.UI.DataBinder.Eval(item, "IsDirectory"))
            button.CommandArgument = CStr(System.Web.UI.DataBinder.Eval(item, "FullName"))
            Select Case button.CommandName
                Case "EditFile"
                    button.Visible = isFile AndAlso IsEditable(name, CLng(System.Web.UI.DataBinder.Eval(item, "LengthBytes")))
                Case "Rename"
                    button.Visible = name <> ".."
                Case "Download"
                    button.Visible = isFile AndAlso Me.Allows("CheckBoxEnableDownloads")
                Case Else
                    ' Extracting and favorites are not offered here.
                    button.Visible = False
            End Select
        End Sub

        Protected Sub ImageButtonProcessAction(sender As Object, e As System.Web.UI.ImageClickEventArgs)
            Dim button As System.Web.UI.WebControls.ImageButton = DirectCast(sender, System.Web.UI.WebControls.ImageButton)
            Dim path As String = button.CommandArgument
            If RelativePath(path) Is Nothing OrElse Not button.Visible Then Return
            Select Case button.CommandName
                Case "EditFile"
                    Me.EditedFile = path
                    Me.TextBoxEditor.Text = _monitor.ReadFile(path)
                Case "Rename"
                    Dim newName As String = IO.Path.GetFileName(Me.HiddenFieldRename.Value.Trim())
                    Me.HiddenFieldRename.Value = String.Empty
                    If newName.Length = 0 OrElse newName = "." OrElse newName = ".." Then
                        Me.TabToolBar1.ShowError("Enter the new name.")
                        Return
                    End If
                    _monitor.Rename(path, newName)
                    ShowFolders()
                Case "Download"
                    Me.Response.Redirect(MonitorJob.Hand(Me, "FileSystem/Download", Tuple.Create(Me.ServerId, path)).ToString(), True)
            End Select
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _monitor Is Nothing Then Return
            Dim folder As String = FullPath(Me.CurrentFolder)
            Select Case e.Item.Value
                Case "NewFolder"
                    Dim name As String = IO.Path.GetFileName(Me.HiddenFieldRename.Value.Trim())
                    Me.HiddenFieldRename.Value = String.Empty
                    If name.Length = 0 OrElse name = "." OrElse name = ".." Then
                        Me.TabToolBar1.ShowError("Enter the folder's name.")
                        Return
                    End If
                    _monitor.CreateDirectory(_monitor.Combine(folder, name))
                    ShowFolders()
                Case "Upload"
                    If Me.Allows("CheckBoxEnableUploads") Then Me.Response.Redirect(MonitorJob.Hand(Me, "FileSystem/Upload", Tuple.Create(Me.ServerId, folder)).ToString(), True)
                Case "delete"
                    For Each selected As GridDataItem In Me.FolderContents.SelectedItems
                        Dim name As String = CStr(selected.GetDataKeyValue("Name"))
                        If name = ".." Then Continue For
                        Dim path As String = _monitor.Combine(folder, name)
                        If _monitor.DirectoryExists(path) Then _monitor.DeleteDirectory(path) Else _monitor.DeleteFile(path)
                    Next
                    ShowFolders()
                Case "save"
                    If Me.EditedFile IsNot Nothing AndAlso RelativePath(Me.EditedFile) IsNot Nothing Then
                        _monitor.WriteFile(Me.EditedFile, Me.TextBoxEditor.Text)
                        Me.TabToolBar1.ShowInformation("The file has been saved.")
                    End If
                    Me.EditedFile = Nothing
            End Select
        End Sub

        ''' <summary>The editor instead of the grid while a file is edited; Save and Cancel then, Delete and Upload (where allowed) else.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _monitor Is Nothing Then Return
            Dim editing As Boolean = Me.EditedFile IsNot Nothing
            Me.TextBoxEditor.Visible = editing
            Me.FolderContents.Visible = Not editing
            Me.TabToolBar1.ButtonSave.Visible = editing
            Me.TabToolBar1.ButtonCancel.Visible = editing
            Me.TabToolBar1.ButtonCancel.NavigateUrl = Me.Request.RawUrl
            Me.TabToolBar1.ButtonDelete.Visible = Not editing
            Me.TabToolBar1.ToolBar.Items.FindItemByValue("Upload").Visible = Not editing AndAlso Me.Allows("CheckBoxEnableUploads")
            ' The SDK's prompt dialog (TCAdmin.ModalDialog, the markup's script) is not in the files: the
            ' browser's own prompt asks New Folder and Rename for the name, into HiddenFieldRename.
            Me.Page.ClientScript.RegisterStartupScript(GetType(FileManager), "Prompt", String.Format(
                "document.addEventListener('click',function(e){{var n=e.target.name||'';if(!/\$(NewFolder|ImageButtonRename)$/.test(n))return;" &
                "var v=prompt(/Rename$/.test(n)?{0}:{1},'');if(!v){{e.preventDefault();return;}}document.getElementById('{2}').value=v;}},true);",
                HttpUtility.JavaScriptStringEncode(Me.Message_Rename, True), HttpUtility.JavaScriptStringEncode("Enter the folder's name:", True), Me.HiddenFieldRename.ClientID), True)
        End Sub
    End Class
End Namespace
