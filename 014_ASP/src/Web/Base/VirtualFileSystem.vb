Imports System.Web.UI.WebControls
Imports System.Xml.Linq
Imports TCAdmin.SDK.Resources.VirtualFileSystem

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the virtual file system form (~/Interface/Base/UserControls/VirtualFileSystem.ascx):
    ''' the virtual directories a user sees over FTP or in the file manager, each with its default
    ''' permissions and its permissions by file name, by file path and by subdirectory. The tree on the
    ''' left lists them; a click on a node shows its form on the right, and Save (or Delete) of the
    ''' form changes the directories, which raises Changed for the host to keep them (Directories, as
    ''' XML: a Directory element for each, with Rule elements). In RelativeMode the paths are relative
    ''' to the service's root: there is one directory, the root, and no server to choose.
    ''' CanAddNew offers New virtual directory; CanRemoveRoot lets the first directory be deleted.
    ''' Browsing a server's files for a path can't be had here: the paths are typed.
    ''' </summary>
    Public Class VirtualFileSystem
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
        Protected WithEvents RadTreeViewVirtualDirectories As Telerik.Web.UI.RadTreeView
        Protected WithEvents PanelLeft As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPaneLeft As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitBar1 As Telerik.Web.UI.RadSplitBar
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Global.Web.Base.ServerSelection
        Protected WithEvents TRServerList As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVirtualDirectoryName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVirtualDirectoryName As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents TRVirtualDirectoryName As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelPhysicalPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPhysicalPath As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents DialogLinkButtonPhysicalRoot As TCAdmin.SDK.Web.UI.DialogLinkButton
        Protected WithEvents LabelDefaultPermissions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListDefaultPermissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxPermissionRead As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionWrite As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionDelete As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelBasicPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CheckBoxPermissionReadFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionWriteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionRenameFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionDeleteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionListDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionCreateDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionRenameDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxPermissionDeleteDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelAdvancedPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelPermissionsByDefault As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelFileNames As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFileNames As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorFileNames As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelFilePermissions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListFileNamePermissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxFilePermissionRead As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePermissionWrite As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePermissionDelete As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelBasicFilePermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CheckBoxFilePermissionReadFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePermissionWriteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePermissionRenameFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePermissionDeleteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelAdvancedFilePermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelFilePermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelPermissionsByFile As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelFilePath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFilePath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents DialogLinkButtonBrowseFilePath As TCAdmin.SDK.Web.UI.DialogLinkButton
        Protected WithEvents RequiredFieldValidatorFilePathPath As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelFilePathPermissions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListFilePathPermissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxFilePathPermissionRead As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePathPermissionWrite As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePathPermissionDelete As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelBasicFilePathPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CheckBoxFilePathPermissionReadFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePathPermissionWriteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePathPermissionRenameFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxFilePathPermissionDeleteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelAdvancedFilePathPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelFilePathPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelPermissionsByFilePath As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelSubDirectoryPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSubDirectoryPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents DialogLinkButtonBrowseSubDirectory As TCAdmin.SDK.Web.UI.DialogLinkButton
        Protected WithEvents RequiredFieldValidatorSubDirectoryPath As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelSubDirectoryPermissions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSubDirectoryPathPermissionsMode As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxSubDirectoryPathPermissionRead As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionWrite As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionDelete As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelBasicSubDirectoryPathPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CheckBoxSubDirectoryPathPermissionReadFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionWriteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionRenameFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionDeleteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionListDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionCreateDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionRenameDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubDirectoryPathPermissionDeleteDirectories As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelAdvancedSubDirectoryPathPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelSubDirectoryPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelPermissionsBySubDirectory As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelAllPermissions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelRight As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPaneRight As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter

        Public Property CanAddNew As Boolean = True
        Public Property CanRemoveRoot As Boolean = True
        Public Property RelativeMode As Boolean

        ''' <summary>Raised when Save or Delete has changed the directories.</summary>
        Public Event Changed As EventHandler

        ''' <summary>The rights of each kind of form, as the check boxes name them after their prefix.</summary>
        Private Shared ReadOnly DirectoryRights As String() = {"Read", "Write", "Delete", "ReadFiles", "WriteFiles", "RenameFiles", "DeleteFiles", "ListDirectories", "CreateDirectories", "RenameDirectories", "DeleteDirectories"}

        ''' <summary>The form of each kind of rule: its check boxes' prefix, mode list, basic and advanced panels, paths box and validation group.</summary>
        Private Function Form(kind As String) As Tuple(Of String, DropDownList, Panel, Panel, TextBox, String)
            Select Case kind
                Case "Name"
                    Return Tuple.Create("CheckBoxFilePermission", CType(Me.DropDownListFileNamePermissionsMode, DropDownList), CType(Me.PanelBasicFilePermissions, Panel), CType(Me.PanelAdvancedFilePermissions, Panel), CType(Me.TextBoxFileNames, TextBox), "PermissionsByFile")
                Case "FilePath"
                    Return Tuple.Create("CheckBoxFilePathPermission", CType(Me.DropDownListFilePathPermissionsMode, DropDownList), CType(Me.PanelBasicFilePathPermissions, Panel), CType(Me.PanelAdvancedFilePathPermissions, Panel), CType(Me.TextBoxFilePath, TextBox), "PermissionsByFilePath")
                Case "SubDirectory"
                    Return Tuple.Create("CheckBoxSubDirectoryPathPermission", CType(Me.DropDownListSubDirectoryPathPermissionsMode, DropDownList), CType(Me.PanelBasicSubDirectoryPathPermissions, Panel), CType(Me.PanelAdvancedSubDirectoryPathPermissions, Panel), CType(Me.TextBoxSubDirectoryPath, TextBox), "PermissionsBySubDirectoryPath")
                Case Else
                    Return Tuple.Create("CheckBoxPermission", CType(Me.DropDownListDefaultPermissionsMode, DropDownList), CType(Me.PanelBasicPermissions, Panel), CType(Me.PanelAdvancedPermissions, Panel), CType(Nothing, TextBox), "VirtualDirectory")
            End Select
        End Function

        ''' <summary>The virtual directories as XML; in RelativeMode, a root directory when none is set.</summary>
        Public Property Directories As String
            Get
                Dim kept As String = CStr(Me.ViewState("Directories"))
                If String.IsNullOrEmpty(kept) Then kept = If(Me.RelativeMode, "<VirtualFileSystem><Directory Name=""/"" PhysicalPath="""" /></VirtualFileSystem>", "<VirtualFileSystem />")
                Return kept
            End Get
            Set(value As String)
                Me.ViewState("Directories") = value
            End Set
        End Property

        ''' <summary>The value of the node shown: "dir:N", "rule:N:M" or "new:KIND:N" (N: the directory, M: its rule), or the markup's __NEWVIRTUALDIR.</summary>
        Private Property SelectedValue As String
            Get
                Return If(CStr(Me.ViewState("Selected")), If(Me.CanAddNew, "__NEWVIRTUALDIR", "dir:0"))
            End Get
            Set(value As String)
                Me.ViewState("Selected") = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TRServerList.Visible = Not Me.RelativeMode
            BuildTree()
            For Each link As System.Web.UI.Control In {Me.DialogLinkButtonPhysicalRoot, Me.DialogLinkButtonBrowseFilePath, Me.DialogLinkButtonBrowseSubDirectory}
                link.Visible = False
            Next
            If Not Me.IsPostBack Then
                Me.Servers1.DataBind()
                ShowSelected()
            End If
        End Sub

        Private Sub RadTreeViewVirtualDirectories_NodeClick(sender As Object, e As Telerik.Web.UI.RadTreeNodeEventArgs) Handles RadTreeViewVirtualDirectories.NodeClick
            Me.SelectedValue = e.Node.Value
            ShowSelected()
        End Sub

        ''' <summary>Fills the form of the selected node from the directories.</summary>
        Private Sub ShowSelected()
            Dim parts As String() = Me.SelectedValue.Split(":"c)
            Dim root As XElement = XElement.Parse(Me.Directories)
            Dim directory As XElement = If(parts.Length > 1 AndAlso parts(0) <> "__NEWVIRTUALDIR", root.Elements("Directory").ElementAtOrDefault(CInt(parts(If(parts(0) = "new", 2, 1)))), Nothing)
            Dim kind As String = "Directory"
            Dim shown As XElement = directory
            If parts(0) = "rule" AndAlso directory IsNot Nothing Then
                shown = directory.Elements("Rule").ElementAtOrDefault(CInt(parts(2)))
                If shown IsNot Nothing Then kind = CStr(shown.Attribute("Kind"))
            ElseIf parts(0) = "new" Then
                kind = parts(1)
                shown = Nothing
            End If
            If kind = "Directory" Then
                Me.TextBoxVirtualDirectoryName.Text = If(CStr(shown?.Attribute("Name")), String.Empty)
                Me.TextBoxPhysicalPath.Text = If(CStr(shown?.Attribute("PhysicalPath")), String.Empty)
                Me.Servers1.SelectedValue = CStr(shown?.Attribute("ServerId"))
            Else
                Form(kind).Item5.Text = If(CStr(shown?.Attribute("Paths")), String.Empty)
            End If
            Dim f = Form(kind)
            f.Item2.SelectedValue = CInt([Enum].Parse(GetType(PermissionMode), If(CStr(shown?.Attribute("Mode")), "Basic"))).ToString()
            Dim rights As String() = If(CStr(shown?.Attribute("Rights")), "Read").Split(","c)
            For Each right As String In DirectoryRights
                Dim box As CheckBox = TryCast(Me.FindControl(f.Item1 & right), CheckBox)
                If box IsNot Nothing Then box.Checked = rights.Contains(right)
            Next
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            Dim parts As String() = Me.SelectedValue.Split(":"c)
            Dim root As XElement = XElement.Parse(Me.Directories)
            Dim directories As List(Of XElement) = root.Elements("Directory").ToList()
            Dim directory As XElement = If(parts(0) = "__NEWVIRTUALDIR", Nothing, directories.ElementAtOrDefault(CInt(parts(If(parts(0) = "new", 2, 1)))))
            Dim rule As XElement = If(parts(0) = "rule" AndAlso directory IsNot Nothing, directory.Elements("Rule").ElementAtOrDefault(CInt(parts(2))), Nothing)
            Dim kind As String = If(rule IsNot Nothing, CStr(rule.Attribute("Kind")), If(parts(0) = "new", parts(1), "Directory"))
            Select Case e.Item.Value
                Case "delete"
                    If rule IsNot Nothing Then
                        rule.Remove()
                    ElseIf directory IsNot Nothing AndAlso (Me.CanRemoveRoot OrElse directories.IndexOf(directory) > 0) Then
                        directory.Remove()
                    Else
                        Return
                    End If
                    Me.SelectedValue = Nothing
                Case "save"
                    Dim f = Form(kind)
                    Me.Page.Validate(f.Item6)
                    If Not Me.Page.IsValid Then Return
                    Dim saved As XElement = If(kind = "Directory", directory, rule)
                    If saved Is Nothing Then
                        saved = New XElement(If(kind = "Directory", "Directory", "Rule"))
                        If kind = "Directory" Then root.Add(saved) Else directory.Add(saved)
                    End If
                    If kind = "Directory" Then
                        If Not Me.RelativeMode OrElse directory Is Nothing Then
                            saved.SetAttributeValue("Name", Me.TextBoxVirtualDirectoryName.Text.Trim())
                            saved.SetAttributeValue("PhysicalPath", Me.TextBoxPhysicalPath.Text.Trim())
                        End If
                        If Not Me.RelativeMode Then saved.SetAttributeValue("ServerId", Me.Servers1.SelectedValue)
                    Else
                        saved.SetAttributeValue("Kind", kind)
                        saved.SetAttributeValue("Paths", f.Item5.Text.Trim())
                    End If
                    Dim mode As PermissionMode = CType(CInt(f.Item2.SelectedValue), PermissionMode)
                    saved.SetAttributeValue("Mode", mode.ToString())
                    saved.SetAttributeValue("Rights", String.Join(",", DirectoryRights.Where(Function(r) TypeOf Me.FindControl(f.Item1 & r) Is CheckBox AndAlso CType(Me.FindControl(f.Item1 & r), CheckBox).Checked)))
                    Dim index As Integer = root.Elements("Directory").ToList().IndexOf(If(kind = "Directory", saved, directory))
                    Me.SelectedValue = If(kind = "Directory", "dir:" & index, "rule:" & index & ":" & directory.Elements("Rule").ToList().IndexOf(saved))
                Case Else
                    Return
            End Select
            Me.Directories = root.ToString(SaveOptions.DisableFormatting)
            ShowSelected()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The tree: New virtual directory (with CanAddNew), and each directory with its rules and the nodes that add one.</summary>
        Private Sub BuildTree()
            Dim tree As Telerik.Web.UI.RadTreeView = Me.RadTreeViewVirtualDirectories
            Dim newDirectory As Telerik.Web.UI.RadTreeNode = tree.Nodes(0)
            newDirectory.Visible = Me.CanAddNew
            tree.Nodes.RemoveRange(1, tree.Nodes.Count - 1)
            Dim addTexts As String() = newDirectory.Nodes.Select(Function(n) n.Text).ToArray()
            Dim kinds As String() = {"Name", "FilePath", "SubDirectory"}
            Dim d As Integer = 0
            For Each directory As XElement In XElement.Parse(Me.Directories).Elements("Directory")
                Dim node As New Telerik.Web.UI.RadTreeNode(CStr(directory.Attribute("Name")), "dir:" & d)
                Dim r As Integer = 0
                For Each rule As XElement In directory.Elements("Rule")
                    node.Nodes.Add(New Telerik.Web.UI.RadTreeNode(CStr(rule.Attribute("Paths")), "rule:" & d & ":" & r))
                    r += 1
                Next
                For k As Integer = 0 To kinds.Length - 1
                    node.Nodes.Add(New Telerik.Web.UI.RadTreeNode(addTexts(k), "new:" & kinds(k) & ":" & d))
                Next
                tree.Nodes.Add(node)
                d += 1
            Next
        End Sub

        ''' <summary>Draws the tree of the directories and shows the form of the selected node's kind.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            BuildTree()
            Dim tree As Telerik.Web.UI.RadTreeView = Me.RadTreeViewVirtualDirectories
            Dim selected As String = Me.SelectedValue
            For Each node As Telerik.Web.UI.RadTreeNode In tree.GetAllNodes()
                node.Selected = node.Value = selected
            Next
            Dim parts As String() = selected.Split(":"c)
            Dim kind As String = If(parts(0) = "new", parts(1), If(parts(0) = "rule", CStr(XElement.Parse(Me.Directories).Elements("Directory").ElementAtOrDefault(CInt(parts(1)))?.Elements("Rule").ElementAtOrDefault(CInt(parts(2)))?.Attribute("Kind")), "Directory"))
            Me.PanelPermissionsByDefault.Visible = kind = "Directory"
            Me.PanelPermissionsByFile.Visible = kind = "Name"
            Me.PanelPermissionsByFilePath.Visible = kind = "FilePath"
            Me.PanelPermissionsBySubDirectory.Visible = kind = "SubDirectory"
            Me.TRVirtualDirectoryName.Visible = Not (Me.RelativeMode AndAlso parts(0) = "dir")
            Me.TabToolBar1.ButtonDelete.Visible = parts(0) = "rule" OrElse (parts(0) = "dir" AndAlso (Me.CanRemoveRoot OrElse parts(1) <> "0"))
            For Each k As String In {"Directory", "Name", "FilePath", "SubDirectory"}
                Dim f = Form(k)
                Dim advanced As Boolean = f.Item2.SelectedValue = CInt(PermissionMode.Advanced).ToString()
                f.Item3.Visible = Not advanced
                f.Item4.Visible = advanced
            Next
        End Sub
    End Class
End Namespace
