' Stand-in for the SDK's web session (TCAdmin.SDK.Web.Session): the signed-in user, kept by id in the
' ASP.NET session, and sign-in, cookie sign-in and sign-out. The remember-me cookie holds the user
' id and a random token whose hash is kept with the user, never the password. The security settings'
' allowed IPs and maintenance mode refuse sign-ins, and their login notifications are sent here.
Imports System.Web
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.SDK.Web
    Public Class Session
        Public Const RememberMeCookieName As String = "__RememberMe"
        Public Const HomeUrl As String = "~/Interface/Base/Home.aspx"
        Private Const UserKey As String = "__CurrentUserId"
        Private Const PreviousLoginKey As String = "__PreviousLogin"

        ''' <summary>The signed-in user, or Nothing (also when that user was deleted meanwhile).</summary>
        Public Shared Function GetCurrentUser() As User
            Dim context As HttpContext = HttpContext.Current
            If context Is Nothing OrElse context.Session Is Nothing OrElse context.Session(UserKey) Is Nothing Then Return Nothing
            Return ObjectBase.GetById(Of User)(CInt(context.Session(UserKey)))
        End Function

        ''' <summary>When the signed-in user signed in before this session; Date.MinValue if never.</summary>
        Public Shared Function GetPreviousLogin() As Date
            Dim value As Object = HttpContext.Current.Session(PreviousLoginKey)
            Return If(value Is Nothing, Date.MinValue, CDate(value))
        End Function

        ''' <summary>Signs the user in; with rememberMe, also gives the browser a remember-me cookie for 30 days.</summary>
        Public Shared Sub Login(user As User, rememberMe As Boolean)
            Dim context As HttpContext = HttpContext.Current
            context.Session(UserKey) = user.Id
            context.Session(PreviousLoginKey) = user.LastLogin
            user.LastLogin = Date.UtcNow
            user.Save()
            If rememberMe Then
                context.Response.Cookies.Add(New HttpCookie(RememberMeCookieName, user.Id & ":" & user.NewRememberMeToken()) With {.HttpOnly = True, .Expires = Date.Now.AddDays(30)})
            End If
            SendLoginNotification(user)
        End Sub

        ''' <summary>
        ''' Why the security settings keep the user from signing in from this request (an address not
        ''' allowed, maintenance mode), or Nothing; maintenance mode with a redirect URL sends the
        ''' browser there instead.
        ''' </summary>
        Public Shared Function GetLoginRefusal(user As User) As String
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            Dim address As String = HttpContext.Current.Request.UserHostAddress
            If Not settings.IsAddressAllowed(user, address) Then Return "You are not allowed to log in from " & address & "."
            If Not settings.IsInMaintenanceFor(user) Then Return Nothing
            If settings.MaintenanceRedirectUrl IsNot Nothing Then HttpContext.Current.Response.Redirect(settings.MaintenanceRedirectUrl, True)
            Return settings.MaintenanceMessage
        End Function

        ''' <summary>Mails an administrator or sub administrator who signs in a login notification, as the security settings say.</summary>
        Private Shared Sub SendLoginNotification(user As User)
            If String.IsNullOrEmpty(user.Email) OrElse Not SystemSettings.GetSettings().IsSetFor(user, "LoginNotification") Then Return
            Try
                Mail.MailSender.Send(user.Email, "Login notification", String.Format("The user {0} logged in to the control panel from {1} at {2:u}.", user.UserName, HttpContext.Current.Request.UserHostAddress, Date.UtcNow))
            Catch ex As Exception
                LogManager.WriteError(ex)
            End Try
        End Sub

        ''' <summary>Signs in the user of a valid remember-me cookie (with a fresh token) and returns it; drops a cookie that is not valid.</summary>
        Public Shared Function LoginFromCookie() As User
            Dim cookie As HttpCookie = HttpContext.Current.Request.Cookies(RememberMeCookieName)
            If cookie Is Nothing Then Return Nothing
            Dim parts As String() = cookie.Value.Split(":"c)
            Dim id As Integer
            Dim user As User = Nothing
            If parts.Length = 2 AndAlso Integer.TryParse(parts(0), id) Then user = ObjectBase.GetById(Of User)(id)
            If user Is Nothing OrElse Not user.CheckRememberMeToken(parts(1)) OrElse GetLoginRefusal(user) IsNot Nothing Then
                ExpireRememberMeCookie()
                Return Nothing
            End If
            Login(user, True)
            Return user
        End Function

        ''' <summary>Signs the current user out, ends the session and the remember-me token and cookie.</summary>
        Public Shared Sub Logout()
            Dim user As User = GetCurrentUser()
            If user IsNot Nothing Then user.ClearRememberMeToken()
            Dim context As HttpContext = HttpContext.Current
            If context.Session IsNot Nothing Then
                context.Session.Remove(UserKey)
                context.Session.Abandon()
            End If
            ExpireRememberMeCookie()
        End Sub

        ''' <summary>The local ReturnUrl of the request, else the home page.</summary>
        Public Shared Function GetReturnUrl() As String
            Dim url As String = HttpContext.Current.Request.QueryString("ReturnUrl")
            If String.IsNullOrEmpty(url) OrElse Not url.StartsWith("/") OrElse url.StartsWith("//") Then Return HomeUrl
            Return url
        End Function

        Private Shared Sub ExpireRememberMeCookie()
            Dim context As HttpContext = HttpContext.Current
            If context.Request.Cookies(RememberMeCookieName) IsNot Nothing Then
                context.Response.Cookies.Add(New HttpCookie(RememberMeCookieName, String.Empty) With {.HttpOnly = True, .Expires = Date.Now.AddYears(-1)})
            End If
        End Sub
    End Class
End Namespace
