' Stand-in for the SDK's tables of modules and their permissions: a module is the folder of pages
' under ~/Interface/ and a permission is a page's PageId in it. The pages are found among the
' compiled pages of the site's assemblies (each built once to read its ModuleId and PageId); the
' names come from the folder and page file names. Every compiled page found is kept by its virtual
' path (FindPage), for the site map.
Imports System.Data
Imports System.Reflection
Imports System.Text.RegularExpressions

Namespace TCAdmin.SDK.Web
    Public Class PagePermissions
        ''' <summary>The module id of a folder under ~/Interface/ whose pages set none; other folders are their own module id.</summary>
        Private Shared ReadOnly FolderModules As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"Base", TCAdmin.SDK.Objects.Role.BaseModuleId}, {"GameHosting", "d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9"}}
        Private Shared _pages As DataTable
        Private Shared ReadOnly _compiled As New Dictionary(Of String, (ModuleId As String, PageId As Integer))(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The module of a page's folder (~/Interface/Folder/...); empty outside ~/Interface/.</summary>
        Public Shared Function GetModuleId(virtualPath As String) As String
            Dim folder As String = GetFolder(virtualPath)
            Dim id As String = Nothing
            If FolderModules.TryGetValue(folder, id) Then Return id
            Return folder
        End Function

        ''' <summary>The modules (module_id, display_name), by name.</summary>
        Public Shared Function GetModules() As DataTable
            Dim modules As DataTable = GetPages().DefaultView.ToTable(True, "module_id", "module_name")
            modules.Columns("module_name").ColumnName = "display_name"
            modules.DefaultView.Sort = "display_name"
            Return modules.DefaultView.ToTable()
        End Function

        ''' <summary>The permissions of a module (permission_id, display_name), by page id.</summary>
        Public Shared Function GetPermissions(moduleId As String) As DataTable
            Dim view As New DataView(GetPages(), "module_id = '" & moduleId.Replace("'", "''") & "'", "permission_id", DataViewRowState.CurrentRows)
            Return view.ToTable(False, "permission_id", "display_name")
        End Function

        ''' <summary>The module and page id of the compiled page of this virtual path (~/...); Nothing when the site has no such page.</summary>
        Public Shared Function FindPage(virtualPath As String) As (ModuleId As String, PageId As Integer)?
            Dim ids As (ModuleId As String, PageId As Integer)
            GetPages()
            If _compiled.TryGetValue(virtualPath, ids) Then Return ids
            Return Nothing
        End Function

        ''' <summary>Every page that has a permission of its own: module_id, module_name, permission_id, display_name.</summary>
        Private Shared Function GetPages() As DataTable
            SyncLock FolderModules
                If _pages IsNot Nothing Then Return _pages
                Dim pages As New DataTable()
                pages.Columns.Add("module_id")
                pages.Columns.Add("module_name")
                pages.Columns.Add("permission_id", GetType(Integer))
                pages.Columns.Add("display_name")
                Dim seen As New HashSet(Of String)()
                Dim build As MethodInfo = GetType(System.Web.UI.Page).GetMethod("FrameworkInitialize", BindingFlags.Instance Or BindingFlags.NonPublic)
                For Each file As String In IO.Directory.GetFiles(System.Web.HttpRuntime.BinDirectory, "*.dll")
                    Dim found As Assembly
                    Try
                        found = Assembly.Load(AssemblyName.GetAssemblyName(file))
                    Catch ex As BadImageFormatException
                        Continue For
                    End Try
                    Dim types As Type()
                    Try
                        types = found.GetTypes()
                    Catch ex As ReflectionTypeLoadException
                        types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
                    End Try
                    For Each pageType As Type In types
                        If pageType.Namespace <> "ASP" OrElse pageType.IsAbstract OrElse Not pageType.IsSubclassOf(GetType(UI.Page)) OrElse pageType.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
                        Try
                            Dim page As UI.Page = CType(Activator.CreateInstance(pageType), UI.Page)
                            build.Invoke(page, Nothing)
                            _compiled(page.AppRelativeVirtualPath) = (page.ModuleId, page.PageId)
                            Dim folder As String = GetFolder(page.AppRelativeVirtualPath)
                            If page.PageId > 0 AndAlso folder.Length > 0 AndAlso seen.Add(TCAdmin.SDK.Objects.Role.PermissionKey(page.ModuleId, page.PageId)) Then
                                pages.Rows.Add(page.ModuleId.ToLowerInvariant(), Words(folder), page.PageId, Words(IO.Path.GetFileNameWithoutExtension(page.AppRelativeVirtualPath)))
                            End If
                        Catch ex As Exception
                            ' A page that cannot be built outside its own request has no entry.
                        End Try
                    Next
                Next
                _pages = pages
                Return pages
            End SyncLock
        End Function

        Private Shared Function GetFolder(virtualPath As String) As String
            Dim match As Match = Regex.Match(If(virtualPath, String.Empty), "^~/Interface/([^/]+)/", RegexOptions.IgnoreCase)
            Return If(match.Success, match.Groups(1).Value, String.Empty)
        End Function

        Friend Shared Function Words(name As String) As String
            Return Regex.Replace(name, "(?<=[a-z])(?=[A-Z])", " ")
        End Function
    End Class
End Namespace
