' Stand-in for the SDK's role object (TCAdmin.SDK.Objects.Role): a named set of permissions, kept in
' the object store. A permission is a module id and a page id (the ModuleId and PageId a page has);
' a user has the role whose id is its RoleId. A role owned by a user (OwnerId) is one of that
' user's own roles, for its users; OwnerId 0 is a role of the system.
Imports System.Globalization

Namespace TCAdmin.SDK.Objects
    Public Class Role
        Inherits ObjectBase

        ''' <summary>The module of the pages under ~/Interface/Base/.</summary>
        Public Const BaseModuleId As String = "07405876-e8c2-4b24-a774-4ef57f596384"

        ''' <summary>Pages of the base module that every signed-in user opens: home, my details, grid settings, change password, my notifications, view notification, login.</summary>
        Public Shared ReadOnly AccountPageIds As Integer() = {1, 15, 25, 56, 69, 70, 75}

        Public ReadOnly Property RoleId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        ''' <summary>The user whose own role this is; 0 for a role of the system.</summary>
        Public Property OwnerId As Integer
            Get
                Return CInt(If(GetValue("OwnerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("OwnerId", value)
            End Set
        End Property

        Public Property IsSubAdminRole As Boolean
            Get
                Return CBool(If(GetValue("IsSubAdminRole"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IsSubAdminRole", value)
            End Set
        End Property

        ''' <summary>A disabled role gives its users no permission.</summary>
        Public Property Enabled As Boolean
            Get
                Return CBool(If(GetValue("Enabled"), "True"))
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        ''' <summary>The most themes a reseller of this role may have.</summary>
        Public Property ThemeLimit As Integer
            Get
                Return CInt(If(GetValue("ThemeLimit"), "1"))
            End Get
            Set(value As Integer)
                SetValue("ThemeLimit", value)
            End Set
        End Property

        ''' <summary>The permissions, each as PermissionKey(module, page).</summary>
        Public Property Permissions As String()
            Get
                Return If(GetValue("Permissions"), String.Empty).Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
            End Get
            Set(value As String())
                SetValue("Permissions", String.Join(";", value))
            End Set
        End Property

        Public Shared Function PermissionKey(moduleId As String, pageId As Integer) As String
            Return moduleId.ToLowerInvariant() & ":" & pageId.ToString(CultureInfo.InvariantCulture)
        End Function

        Public Function HasPermission(moduleId As String, pageId As Integer) As Boolean
            Return Array.IndexOf(Me.Permissions, PermissionKey(moduleId, pageId)) >= 0
        End Function

        ''' <summary>The users who have this role.</summary>
        Public Function GetMembers() As List(Of User)
            Return GetList(Of User)().FindAll(Function(u) u.RoleId = Me.Id)
        End Function

        ''' <summary>The roles of the owner (0: the system's), by name.</summary>
        Public Shared Function GetRoles(ownerId As Integer) As List(Of Role)
            Dim roles As List(Of Role) = GetList(Of Role)().FindAll(Function(r) r.OwnerId = ownerId)
            roles.Sort(Function(a, b) String.Compare(a.Name, b.Name, StringComparison.CurrentCultureIgnoreCase))
            Return roles
        End Function

        ''' <summary>
        ''' Whether the user may open the page of this module and page id: an administrator opens
        ''' every page; a page with no id of its own, or one of the base module's AccountPageIds, is
        ''' open to every user; any other page only to a user whose role is enabled and has its
        ''' permission.
        ''' </summary>
        Public Shared Function CanOpen(user As User, moduleId As String, pageId As Integer) As Boolean
            If user.UserType = UserType.Admin OrElse pageId <= 0 Then Return True
            If String.Equals(moduleId, BaseModuleId, StringComparison.OrdinalIgnoreCase) AndAlso Array.IndexOf(AccountPageIds, pageId) >= 0 Then Return True
            Dim role As Role = GetById(Of Role)(user.RoleId)
            Return role IsNot Nothing AndAlso role.Enabled AndAlso role.HasPermission(moduleId, pageId)
        End Function
    End Class
End Namespace
