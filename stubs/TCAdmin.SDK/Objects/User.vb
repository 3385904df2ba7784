' Stand-in for the SDK's user object (TCAdmin.SDK.Objects.User) and its type (UserType): a user of
' the panel, kept in the object store. The password is kept as a salted PBKDF2 hash; the
' remember-me token and the password recovery code are kept as SHA-256 hashes with an expiry.
' When the store holds no user, the first administrator is made from env PANEL_ADMIN_USER and
' PANEL_ADMIN_PASSWORD.
Imports System.Security.Cryptography

Namespace TCAdmin.SDK.Objects
    Public Enum UserType
        Admin
        SubAdmin
        Reseller
        User
    End Enum

    Public Class User
        Inherits ObjectBase

        Private Const CodeCharacters As String = "ABCDEFGHJKLMNPQRSTUVWXYZabcdefghijkmnpqrstuvwxyz23456789"
        Private Shared ReadOnly SetupLock As New Object()

        Public ReadOnly Property UserId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property UserName As String
            Get
                Return GetValue("UserName")
            End Get
            Set(value As String)
                SetValue("UserName", value)
            End Set
        End Property

        Public Property FirstName As String
            Get
                Return GetValue("FirstName")
            End Get
            Set(value As String)
                SetValue("FirstName", value)
            End Set
        End Property

        Public Property LastName As String
            Get
                Return GetValue("LastName")
            End Get
            Set(value As String)
                SetValue("LastName", value)
            End Set
        End Property

        Public Property Email As String
            Get
                Return GetValue("Email")
            End Get
            Set(value As String)
                SetValue("Email", value)
            End Set
        End Property

        Public Property UserType As UserType
            Get
                Return CType([Enum].Parse(GetType(UserType), If(GetValue("UserType"), "User")), UserType)
            End Get
            Set(value As UserType)
                SetValue("UserType", value.ToString())
            End Set
        End Property

        ''' <summary>The parent user (0: none); the parent has full control over its children.</summary>
        Public Property OwnerId As Integer
            Get
                Return CInt(If(GetValue("OwnerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("OwnerId", value)
            End Set
        End Property

        ''' <summary>True for a sub user: a user made by its parent user on the sub users pages.</summary>
        Public Property IsSubUser As Boolean
            Get
                Return CBool(If(GetValue("IsSubUser"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IsSubUser", value)
            End Set
        End Property

        Public Property RoleId As Integer
            Get
                Return CInt(If(GetValue("RoleId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RoleId", value)
            End Set
        End Property

        Public Property Status As Resources.Objects.UserStatus
            Get
                Return CType([Enum].Parse(GetType(Resources.Objects.UserStatus), If(GetValue("Status"), "Active")), Resources.Objects.UserStatus)
            End Get
            Set(value As Resources.Objects.UserStatus)
                SetValue("Status", value.ToString())
            End Set
        End Property

        Public Property BillingStatus As Resources.Objects.BillingStatus
            Get
                Return CType([Enum].Parse(GetType(Resources.Objects.BillingStatus), If(GetValue("BillingStatus"), "Active")), Resources.Objects.BillingStatus)
            End Get
            Set(value As Resources.Objects.BillingStatus)
                SetValue("BillingStatus", value.ToString())
            End Set
        End Property

        Public Property DemoMode As Boolean
            Get
                Return CBool(If(GetValue("DemoMode"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("DemoMode", value)
            End Set
        End Property

        Public Property BillingId As String
            Get
                Return GetValue("BillingId")
            End Get
            Set(value As String)
                SetValue("BillingId", value)
            End Set
        End Property

        Public Property Address1 As String
            Get
                Return GetValue("Address1")
            End Get
            Set(value As String)
                SetValue("Address1", value)
            End Set
        End Property

        Public Property Address2 As String
            Get
                Return GetValue("Address2")
            End Get
            Set(value As String)
                SetValue("Address2", value)
            End Set
        End Property

        Public Property Address3 As String
            Get
                Return GetValue("Address3")
            End Get
            Set(value As String)
                SetValue("Address3", value)
            End Set
        End Property

        Public Property City As String
            Get
                Return GetValue("City")
            End Get
            Set(value As String)
                SetValue("City", value)
            End Set
        End Property

        Public Property State As String
            Get
                Return GetValue("State")
            End Get
            Set(value As String)
                SetValue("State", value)
            End Set
        End Property

        Public Property Country As String
            Get
                Return GetValue("Country")
            End Get
            Set(value As String)
                SetValue("Country", value)
            End Set
        End Property

        Public Property ZipCode As String
            Get
                Return GetValue("ZipCode")
            End Get
            Set(value As String)
                SetValue("ZipCode", value)
            End Set
        End Property

        Public Property HomePhone As String
            Get
                Return GetValue("HomePhone")
            End Get
            Set(value As String)
                SetValue("HomePhone", value)
            End Set
        End Property

        Public Property MobilePhone As String
            Get
                Return GetValue("MobilePhone")
            End Get
            Set(value As String)
                SetValue("MobilePhone", value)
            End Set
        End Property

        Public Property Email2 As String
            Get
                Return GetValue("Email2")
            End Get
            Set(value As String)
                SetValue("Email2", value)
            End Set
        End Property

        Public Property TimeZone As String
            Get
                Return GetValue("TimeZone")
            End Get
            Set(value As String)
                SetValue("TimeZone", value)
            End Set
        End Property

        ''' <summary>When the user last signed in; Date.MinValue before the first time.</summary>
        Public Property LastLogin As Date
            Get
                Return GetDate("LastLogin")
            End Get
            Set(value As Date)
                SetValue("LastLogin", value)
            End Set
        End Property

        Public Sub SetPassword(password As String)
            Dim salt As Byte() = Utility.RandomBytes(16)
            SetValue("PasswordSalt", Convert.ToBase64String(salt))
            SetValue("PasswordHash", HashPassword(password, salt))
        End Sub

        Public Function CheckPassword(password As String) As Boolean
            Dim salt As String = GetValue("PasswordSalt")
            Return salt IsNot Nothing AndAlso password IsNot Nothing AndAlso HashPassword(password, Convert.FromBase64String(salt)) = GetValue("PasswordHash")
        End Function

        ''' <summary>Makes and saves a new remember-me token (valid 30 days) and returns it; only its hash is kept.</summary>
        Public Function NewRememberMeToken() As String
            Return NewSecret("RememberMe", BitConverter.ToString(Utility.RandomBytes(32)).Replace("-", String.Empty), TimeSpan.FromDays(30))
        End Function

        Public Function CheckRememberMeToken(token As String) As Boolean
            Return CheckSecret("RememberMe", token)
        End Function

        Public Sub ClearRememberMeToken()
            SetValue("RememberMeHash", Nothing)
            SetValue("RememberMeExpires", Nothing)
            Me.Save()
        End Sub

        ''' <summary>Makes and saves a new password recovery code (valid one hour) and returns it; only its hash is kept.</summary>
        Public Function NewRecoveryCode() As String
            Return NewSecret("Recovery", Utility.RandomCode(8, CodeCharacters), TimeSpan.FromHours(1))
        End Function

        Public Function CheckRecoveryCode(code As String) As Boolean
            Return CheckSecret("Recovery", code)
        End Function

        ''' <summary>Sets a new password and ends the recovery code; the caller saves.</summary>
        Public Sub CompleteRecovery(password As String)
            SetPassword(password)
            SetValue("RecoveryHash", Nothing)
        End Sub

        ''' <summary>A new random password.</summary>
        Public Shared Function NewPassword() As String
            Return Utility.RandomCode(12, CodeCharacters)
        End Function

        ''' <summary>The users whose parent is this user.</summary>
        Public Function GetChildren() As List(Of User)
            Return GetList(Of User)().FindAll(Function(u) u.OwnerId = Me.Id AndAlso Me.Id <> 0)
        End Function

        ''' <summary>True when the given user is this user's parent, or its parent's parent, and so on.</summary>
        Public Function IsChildOf(parent As User) As Boolean
            Dim seen As New HashSet(Of Integer)()
            Dim ownerId As Integer = Me.OwnerId
            Do While ownerId <> 0 AndAlso seen.Add(ownerId)
                If ownerId = parent.Id Then Return True
                Dim owner As User = GetById(Of User)(ownerId)
                ownerId = If(owner Is Nothing, 0, owner.OwnerId)
            Loop
            Return False
        End Function

        ''' <summary>A users grid shows the name, e-mail, type and status and the count of sub users (its column control).</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"UserName", "FirstName", "LastName", "Email", "UserType", "Status"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            columns.Add(New GridColumnInfo("SubUserCount", "Sub Users", True, "~/Interface/Base/UserControls/Grid/GridColumns/UserSubUserCount.ascx"))
            Return columns
        End Function

        Public Shared Function GetUserByUserName(userName As String) As User
            Return Find(Function(u) String.Equals(u.UserName, userName, StringComparison.OrdinalIgnoreCase), userName)
        End Function

        Public Shared Function GetUserByEmail(email As String) As User
            Return Find(Function(u) String.Equals(u.Email, email, StringComparison.OrdinalIgnoreCase), email)
        End Function

        Private Shared Function Find(match As Predicate(Of User), value As String) As User
            If String.IsNullOrEmpty(value) Then Return Nothing
            EnsureFirstAdministrator()
            Return GetList(Of User)().Find(match)
        End Function

        ''' <summary>When the store has no user, makes the first administrator from PANEL_ADMIN_USER and PANEL_ADMIN_PASSWORD (both needed).</summary>
        Private Shared Sub EnsureFirstAdministrator()
            SyncLock SetupLock
                If GetList(Of User)().Count > 0 Then Return
                Dim name As String = Environment.GetEnvironmentVariable("PANEL_ADMIN_USER")
                Dim password As String = Environment.GetEnvironmentVariable("PANEL_ADMIN_PASSWORD")
                If String.IsNullOrEmpty(name) OrElse String.IsNullOrEmpty(password) Then Return
                Dim admin As New User With {.UserName = name, .UserType = Objects.UserType.Admin}
                admin.SetPassword(password)
                admin.Save()
            End SyncLock
        End Sub

        Private Function NewSecret(name As String, secret As String, lifetime As TimeSpan) As String
            SetValue(name & "Hash", HashSecret(secret))
            SetValue(name & "Expires", Date.UtcNow.Add(lifetime))
            Me.Save()
            Return secret
        End Function

        Private Function CheckSecret(name As String, secret As String) As Boolean
            Dim hash As String = GetValue(name & "Hash")
            Return hash IsNot Nothing AndAlso Not String.IsNullOrEmpty(secret) AndAlso GetDate(name & "Expires") > Date.UtcNow AndAlso HashSecret(secret) = hash
        End Function

        Private Shared Function HashPassword(password As String, salt As Byte()) As String
            Using kdf As New Rfc2898DeriveBytes(password, salt, 10000)
                Return Convert.ToBase64String(kdf.GetBytes(32))
            End Using
        End Function

        Private Shared Function HashSecret(secret As String) As String
            Using sha As SHA256 = SHA256.Create()
                Return Convert.ToBase64String(sha.ComputeHash(Text.Encoding.UTF8.GetBytes(secret)))
            End Using
        End Function
    End Class
End Namespace
