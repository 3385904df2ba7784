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
