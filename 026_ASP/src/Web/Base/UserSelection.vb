Imports System.Web
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' The user that the users pages and their controls work on (?userid=), the user package of the
    ''' package pages (?userpackageid=), and who may manage whom:
    ''' an administrator any user, a sub administrator any but the administrators, anyone else itself
    ''' and its children.
    ''' </summary>
    Public NotInheritable Class UserSelection
        Private Sub New()
        End Sub

        ''' <summary>The user of ?userid= when the signed-in user may manage it (else Nothing); without ?userid=, the signed-in user.</summary>
        Public Shared Function GetSelectedUser() As User
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim query As String = HttpContext.Current.Request.QueryString("userid")
            If String.IsNullOrEmpty(query) OrElse current Is Nothing Then Return current
            Dim id As Integer
            Dim user As User = If(Integer.TryParse(query, id), ObjectBase.GetById(Of User)(id), Nothing)
            Return If(user IsNot Nothing AndAlso CanManage(current, user), user, Nothing)
        End Function

        ''' <summary>An administrator or a sub administrator: manages the system's users and gives out the system's roles.</summary>
        Public Shared Function IsAdministrator(user As User) As Boolean
            Return user.UserType = UserType.Admin OrElse user.UserType = UserType.SubAdmin
        End Function

        ''' <summary>The roles the user gives out: the system's for an administrator (or nobody signed in), else its own.</summary>
        Public Shared Function GetRolesOf(user As User) As List(Of Role)
            Return Role.GetRoles(If(user Is Nothing OrElse IsAdministrator(user), 0, user.Id))
        End Function

        ''' <summary>The user package of ?userpackageid= when the signed-in user may manage its user, else Nothing.</summary>
        Public Shared Function GetSelectedUserPackage() As UserPackage
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim id As Integer
            If current Is Nothing OrElse Not Integer.TryParse(HttpContext.Current.Request.QueryString("userpackageid"), id) Then Return Nothing
            Dim userPackage As UserPackage = ObjectBase.GetById(Of UserPackage)(id)
            Dim user As User = If(userPackage Is Nothing, Nothing, ObjectBase.GetById(Of User)(userPackage.UserId))
            Return If(user IsNot Nothing AndAlso CanManage(current, user), userPackage, Nothing)
        End Function

        Public Shared Function CanManage(manager As User, user As User) As Boolean
            Return manager.UserType = UserType.Admin OrElse (manager.UserType = UserType.SubAdmin AndAlso user.UserType <> UserType.Admin) OrElse
                manager.Id = user.Id OrElse user.IsChildOf(manager)
        End Function
    End Class
End Namespace
