Imports System.Text.RegularExpressions
Imports System.Web.UI.WebControls
Imports System.Xml.Linq
Imports Telerik.Web.UI
Imports TCAdmin.SDK.Resources.VirtualFileSystem

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the virtual directory editor (~/Interface/Base/UserControls/VirtualFileSystem.ascx):
    ''' the tree lists the virtual directories (server, name, physical root path and default
    ''' permissions), each with its permissions by file name, by file path and by subdirectory, and
    ''' the nodes that add those; a click on a node shows its section on the right. The tool bar's Save
    ''' keeps the section (a permissions section's path is required, with the page's message), Delete
    ''' removes the node; both raise Changed, and the host keeps Directories. Permissions are basic
    ''' (read, write, delete) or advanced (each right on files, and on directories where the section
    ''' has them), as the section's mode list says. Directories is XML: &lt;VirtualDirectories&gt; with a
    ''' &lt;Directory ServerId Name Path Mode Rights&gt; each, holding &lt;Rule Kind Paths Mode Rights&gt;.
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

        Private Const NewDirectory As String = "__NEWVIRTUALDIR"
        ''' <summary>The sections by number: 0 a directory's default permissions, 1 to 3 its rules by file name, file path and subdirectory.</summary>
        Private Shared ReadOnly Kinds As String() = {"", "FileName", "FilePath", "SubDirectory"}
        Private Shared ReadOnly Prefixes As String() = {"", "File", "FilePath", "SubDirectoryPath"}
        Private Shared ReadOnly Groups As String() = {"", "PermissionsByFile", "PermissionsByFilePath", "PermissionsBySubDirectoryPath"}
        Private Shared ReadOnly Rights As String() = {"Read", "Write", "Delete", "ReadFiles", "WriteFiles", "RenameFiles", "DeleteFiles", "ListDirectories", "CreateDirectories", "RenameDirectories", "DeleteDirectories"}

        ''' <summary>Raised when Save or Delete has changed Directories.</summary>
        Public Event Changed As EventHandler

        ''' <summary>Whether new virtual directories can be added (the "New virtual directory" node).</summary>
        Public Property CanAddNew As Boolean = True
        ''' <summary>Whether a virtual directory itself can be deleted (else only its rules).</summary>
        Public Property CanRemoveRoot As Boolean = True
        ''' <summary>Paths relative to a folder the host knows: no server or directory name is asked.</summary>
        Public Property RelativeMode As Boolean

        ''' <summary>The virtual directories and their permissions, as XML (see the class).</summary>
        Public Property Directories As String
            Get
                Return If(CStr(Me.ViewState("Directories")), "<VirtualDirectories />")
            End Get
            Set(value As String)
                Me.ViewState("Directories") = If(String.IsNullOrEmpty(value), Nothing, value)
            End Set
        End Property

        ''' <summary>The value of the chosen node: NewDirectory, Dn (directory n), DnRm (its rule m) or DnNk (a new rule of section k).</summary>
        Private Property Selected As String
            Get
                Return If(CStr(Me.ViewState("Selected")), If(Me.CanAddNew, NewDirectory, "D0"))
            End Get
            Set(value As String)
                Me.ViewState("Selected") = value
            End Set
        End Property

        Private Function SectionPanel(section As Integer) As Panel
            Return {Me.PanelPermissionsByDefault, Me.PanelPermissionsByFile, Me.PanelPermissionsByFilePath, Me.PanelPermissionsBySubDirectory}(section)
        End Function

        Private Function ModeList(section As Integer) As DropDownList
            Return {Me.DropDownListDefaultPermissionsMode, Me.DropDownListFileNamePermissionsMode, Me.DropDownListFilePathPermissionsMode, Me.DropDownListSubDirectoryPathPermissionsMode}(section)
        End Function

        Private Function PathsBox(section As Integer) As TextBox
            Return {Nothing, Me.TextBoxFileNames, Me.TextBoxFilePath, Me.TextBoxSubDirectoryPath}(section)
        End Function

        ''' <summary>The section's check box of a right; Nothing where the section has none.</summary>
        Private Function RightBox(section As Integer, right As String) As CheckBox
            Return TryCast(Me.FindControl("CheckBox" & Prefixes(section) & "Permission" & right), CheckBox)
        End Function

        Private Function IsAdvanced(section As Integer) As Boolean
            Return ModeList(section).SelectedValue = CInt(PermissionMode.Advanced).ToString()
        End Function

        ''' <summary>The section of a node's value, with its directory and its stored element (Nothing for a new one); -1 when it names nothing stored.</summary>
        Private Shared Function Locate(document As XElement, value As String, ByRef directory As XElement, ByRef item As XElement) As Integer
            directory = Nothing
            item = Nothing
            Dim found As Match = Regex.Match(value, "^D(\d+)(?:([NR])(\d+))?$")
            If Not found.Success Then Return If(value = NewDirectory, 0, -1)
            directory = document.Elements("Directory").ElementAtOrDefault(CInt(found.Groups(1).Value))
            If directory Is Nothing Then Return -1
            If Not found.Groups(2).Success Then
                item = directory
                Return 0
            End If
            Dim number As Integer = CInt(found.Groups(3).Value)
            If found.Groups(2).Value = "N" Then Return If(number >= 1 AndAlso number <= 3, number, -1)
            item = directory.Elements("Rule").ElementAtOrDefault(number)
            Return If(item Is Nothing, -1, Array.IndexOf(Kinds, CStr(item.@Kind)))
        End Function

        ''' <summary>Shows the chosen node's values in its section (empty for a new one).</summary>
        Private Sub ShowSelected()
            Dim directory As XElement = Nothing, item As XElement = Nothing
            Dim section As Integer = Locate(XElement.Parse(Me.Directories), Me.Selected, directory, item)
            If section < 0 Then
                Me.Selected = Nothing
                section = Math.Max(0, Locate(XElement.Parse(Me.Directories), Me.Selected, directory, item))
            End If
            If section = 0 Then
                Me.Servers1.SelectedValue = item?.@ServerId
                Me.TextBoxVirtualDirectoryName.Text = If(item?.@Name, String.Empty)
                Me.TextBoxPhysicalPath.Text = If(item?.@Path, String.Empty)
            Else
                PathsBox(section).Text = If(item?.@Paths, String.Empty)
            End If
            ModeList(section).SelectedValue = If(item?.@Mode, CInt(PermissionMode.Basic).ToString())
            Dim chosen As String() = If(item?.@Rights, String.Empty).Split(";"c)
            For Each right As String In Rights
                Dim box As CheckBox = RightBox(section, right)
                If box IsNot Nothing Then box.Checked = chosen.Contains(right)
            Next
        End Sub

        ''' <summary>Writes the section's values to the element.</summary>
        Private Sub WriteSection(section As Integer, item As XElement)
            If section = 0 Then
                item.@ServerId = Me.Servers1.SelectedValue
                item.@Name = Me.TextBoxVirtualDirectoryName.Text.Trim()
                item.@Path = Me.TextBoxPhysicalPath.Text.Trim()
            Else
                item.@Paths = PathsBox(section).Text.Trim()
            End If
            item.@Mode = ModeList(section).SelectedValue
            Dim shown As System.Web.UI.Control = Me.FindControl(If(IsAdvanced(section), "PanelAdvanced", "PanelBasic") & Prefixes(section) & "Permissions")
            item.@Rights = String.Join(";", Rights.Where(Function(r)
                                                             Dim box As CheckBox = RightBox(section, r)
                                                             Return box IsNot Nothing AndAlso box.Checked AndAlso box.Parent Is shown
                                                         End Function))
        End Sub

        ''' <summary>The tree: the "New virtual directory" node, then each directory with its rules and the nodes that add them.</summary>
        Private Sub BuildTree()
            Dim roots As RadTreeNodeCollection = Me.RadTreeViewVirtualDirectories.Nodes
            Dim template As RadTreeNode = roots(0)
            roots.RemoveRange(1, roots.Count - 1)
            template.Visible = Me.CanAddNew
            Dim i As Integer = 0
            For Each directory As XElement In XElement.Parse(Me.Directories).Elements("Directory")
                Dim node As New RadTreeNode(If(String.IsNullOrEmpty(directory.@Name), directory.@Path, directory.@Name), "D" & i) With {.Expanded = True}
                Dim j As Integer = 0
                For Each rule As XElement In directory.Elements("Rule")
                    node.Nodes.Add(New RadTreeNode(rule.@Paths, "D" & i & "R" & j))
                    j += 1
                Next
                For k As Integer = 1 To 3
                    node.Nodes.Add(New RadTreeNode(template.Nodes(k - 1).Text, "D" & i & "N" & k))
                Next
                roots.Add(node)
                i += 1
            Next
            For Each node As RadTreeNode In Me.RadTreeViewVirtualDirectories.GetAllNodes()
                node.Selected = node.Value = Me.Selected
            Next
        End Sub

        ''' <summary>Shows the chosen node's section, each section's basic or advanced rights, and Delete where there is something stored to delete.</summary>
        Private Sub ApplyVisibility()
            Dim directory As XElement = Nothing, item As XElement = Nothing
            Dim section As Integer = Locate(XElement.Parse(Me.Directories), Me.Selected, directory, item)
            For k As Integer = 0 To 3
                SectionPanel(k).Visible = k = section
                Me.FindControl("PanelBasic" & Prefixes(k) & "Permissions").Visible = Not IsAdvanced(k)
                Me.FindControl("PanelAdvanced" & Prefixes(k) & "Permissions").Visible = IsAdvanced(k)
            Next
            Me.TRServerList.Visible = Not Me.RelativeMode
            Me.TRVirtualDirectoryName.Visible = Not Me.RelativeMode
            Me.TabToolBar1.ButtonDelete.Visible = item IsNot Nothing AndAlso (Me.CanRemoveRoot OrElse section > 0)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonCancel.Visible = False
            Me.TextBoxFilePath.ToolTip = Me.TextBoxFilePath.ToolTip.Replace("$[FilePathExamples]", "cfg/server.cfg;logs/*.log;*.dll -r")
            Me.TextBoxSubDirectoryPath.ToolTip = Me.TextBoxSubDirectoryPath.ToolTip.Replace("$[SubDirectoryExamples]", "logs;cfg/maps")
            If Not Me.IsPostBack Then ShowSelected()
            BuildTree()
            ApplyVisibility()
        End Sub

        Private Sub RadTreeViewVirtualDirectories_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles RadTreeViewVirtualDirectories.NodeClick
            Me.Selected = e.Node.Value
            ShowSelected()
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            Dim document As XElement = XElement.Parse(Me.Directories)
            Dim directory As XElement = Nothing, item As XElement = Nothing
            Dim section As Integer = Locate(document, Me.Selected, directory, item)
            If section < 0 Then Return
            If e.Item.Value = "save" Then
                If section > 0 Then
                    Me.Page.Validate(Groups(section))
                    If Not Me.Page.IsValid Then Return
                End If
                If item Is Nothing Then
                    item = New XElement(If(section = 0, "Directory", "Rule"))
                    If section = 0 Then
                        document.Add(item)
                    Else
                        item.@Kind = Kinds(section)
                        directory.Add(item)
                    End If
                End If
                WriteSection(section, item)
                Dim index As Integer = document.Elements("Directory").ToList().IndexOf(If(section = 0, item, directory))
                Me.Selected = "D" & index & If(section = 0, String.Empty, "R" & directory.Elements("Rule").ToList().IndexOf(item))
            ElseIf e.Item.Value = "delete" AndAlso item IsNot Nothing Then
                item.Remove()
                Me.Selected = Nothing
            Else
                Return
            End If
            Me.Directories = document.ToString()
            ShowSelected()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            BuildTree()
            ApplyVisibility()
        End Sub
    End Class
End Namespace
