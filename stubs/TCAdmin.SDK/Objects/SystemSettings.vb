' Stand-in for the SDK's system settings (TCAdmin.SDK.Objects.SystemSettings, CaptchaType): the one
' settings record of the object store (Id 1). Unset values are the defaults: no captcha, no debug,
' mail sent with the default configuration. The settings that only their own page reads are kept
' by name (Item); those that other code reads have properties of their own. The security settings'
' checks (password rules, allowed IPs, maintenance mode) are made here for the pages that sign in,
' make users and change passwords.
Imports TCAdmin.SDK.Resources.Mail

Namespace TCAdmin.SDK.Objects
    Public Enum CaptchaType
        Disabled
        BuiltIn
        ReCaptcha
    End Enum

    Public Class SystemSettings
        Inherits ObjectBase

        Public Property CaptchaType As CaptchaType
            Get
                Return CType([Enum].Parse(GetType(CaptchaType), If(GetValue("CaptchaType"), "Disabled")), CaptchaType)
            End Get
            Set(value As CaptchaType)
                SetValue("CaptchaType", value.ToString())
            End Set
        End Property

        Public Property ReCaptchaSiteKey As String
            Get
                Return GetValue("ReCaptchaSiteKey")
            End Get
            Set(value As String)
                SetValue("ReCaptchaSiteKey", value)
            End Set
        End Property

        Public Property ReCaptchaSecretKey As String
            Get
                Return GetValue("ReCaptchaSecretKey")
            End Get
            Set(value As String)
                SetValue("ReCaptchaSecretKey", value)
            End Set
        End Property

        Public Property DebugEnabled As Boolean
            Get
                Return GetValue("DebugEnabled") = "True"
            End Get
            Set(value As Boolean)
                SetValue("DebugEnabled", value)
            End Set
        End Property

        ''' <summary>A setting kept by name; Nothing while unset.</summary>
        Default Public Property Item(name As String) As String
            Get
                Return GetValue(name)
            End Get
            Set(value As String)
                SetValue(name, value)
            End Set
        End Property

        ''' <summary>True: mail is sent with the default configuration (Web.config's), not with the settings below.</summary>
        Public Property UseDefaultMailSettings As Boolean
            Get
                Return GetValue("UseDefaultMailSettings") <> "False"
            End Get
            Set(value As Boolean)
                SetValue("UseDefaultMailSettings", value)
            End Set
        End Property

        Public Property MailServer As String
            Get
                Return GetValue("MailServer")
            End Get
            Set(value As String)
                SetValue("MailServer", value)
            End Set
        End Property

        ''' <summary>The mail server's port; 25 while unset.</summary>
        Public Property MailServerPort As Integer
            Get
                Return CInt(If(GetValue("MailServerPort"), "25"))
            End Get
            Set(value As Integer)
                SetValue("MailServerPort", value)
            End Set
        End Property

        Public Property MailTlsMode As SecureSmtpMode
            Get
                Return CType([Enum].Parse(GetType(SecureSmtpMode), If(GetValue("MailTlsMode"), "Disabled")), SecureSmtpMode)
            End Get
            Set(value As SecureSmtpMode)
                SetValue("MailTlsMode", value.ToString())
            End Set
        End Property

        Public Property MailUser As String
            Get
                Return GetValue("MailUser")
            End Get
            Set(value As String)
                SetValue("MailUser", value)
            End Set
        End Property

        Public Property MailPassword As String
            Get
                Return GetValue("MailPassword")
            End Get
            Set(value As String)
                SetValue("MailPassword", value)
            End Set
        End Property

        Public Property MailFromEmail As String
            Get
                Return GetValue("MailFromEmail")
            End Get
            Set(value As String)
                SetValue("MailFromEmail", value)
            End Set
        End Property

        Public Property MailFromName As String
            Get
                Return GetValue("MailFromName")
            End Get
            Set(value As String)
                SetValue("MailFromName", value)
            End Set
        End Property

        ''' <summary>
        ''' Why the password breaks the password rules (min length, uppercase, numeric and non-alphanumeric
        ''' characters) for a user of the type, or Nothing: the rules hold for administrators and sub
        ''' administrators, and for the other users, as their two settings say.
        ''' </summary>
        Public Function CheckPasswordRules(password As String, type As UserType) As String
            Dim staff As Boolean = type = UserType.Admin OrElse type = UserType.SubAdmin
            If GetValue(If(staff, "EnforcePasswordRulesAdmins", "EnforcePasswordRulesUsers")) <> "True" Then Return Nothing
            If password.Length < Number("MinPasswordLength") Then Return String.Format("The password must be at least {0} characters long.", Number("MinPasswordLength"))
            For Each rule As Tuple(Of String, String, Func(Of Char, Boolean)) In {
                    Tuple.Create(Of String, String, Func(Of Char, Boolean))("RequiredUpperCaseChars", "uppercase", AddressOf Char.IsUpper),
                    Tuple.Create(Of String, String, Func(Of Char, Boolean))("RequiredNumericChars", "numeric", AddressOf Char.IsDigit),
                    Tuple.Create(Of String, String, Func(Of Char, Boolean))("RequiredNonAlphaNumericChars", "non-alphanumeric", Function(c) Not Char.IsLetterOrDigit(c))}
                If password.Count(rule.Item3) < Number(rule.Item1) Then Return String.Format("The password must contain at least {0} {1} character(s).", Number(rule.Item1), rule.Item2)
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' False when the allowed IPs and host names (one a line, * a wildcard) are enforced on the user's
        ''' type and none is the address: an IP or a pattern matches it as text, a host name by the
        ''' addresses it resolves to. An empty list allows every address.
        ''' </summary>
        Public Function IsAddressAllowed(user As User, address As String) As Boolean
            If Not IsSetFor(user, "EnforceAllowedIps") Then Return True
            Dim entries As String() = If(GetValue("AllowedIps"), String.Empty).Split({vbCr, vbLf, " "}, StringSplitOptions.RemoveEmptyEntries)
            For Each entry As String In entries
                If Text.RegularExpressions.Regex.IsMatch(address, "^" & Text.RegularExpressions.Regex.Escape(entry).Replace("\*", ".*") & "$", Text.RegularExpressions.RegexOptions.IgnoreCase) Then Return True
                If entry.Contains("*") OrElse Net.IPAddress.TryParse(entry, Nothing) Then Continue For
                Try
                    If Net.Dns.GetHostAddresses(entry).Any(Function(a) a.ToString() = address) Then Return True
                Catch ex As Net.Sockets.SocketException
                End Try
            Next
            Return entries.Length = 0
        End Function

        ''' <summary>True when the setting of the name and "Admins" (an administrator) or "SubAdmins" (a sub administrator) is on.</summary>
        Public Function IsSetFor(user As User, name As String) As Boolean
            If user.UserType = UserType.Admin Then Return GetValue(name & "Admins") = "True"
            Return user.UserType = UserType.SubAdmin AndAlso GetValue(name & "SubAdmins") = "True"
        End Function

        ''' <summary>True while maintenance mode (web) keeps the user out: all but administrators and sub administrators.</summary>
        Public Function IsInMaintenanceFor(user As User) As Boolean
            Return GetValue("MaintenanceModeWeb") = "True" AndAlso user.UserType <> UserType.Admin AndAlso user.UserType <> UserType.SubAdmin
        End Function

        ''' <summary>The message shown in maintenance mode, else a plain one.</summary>
        Public ReadOnly Property MaintenanceMessage As String
            Get
                Dim message As String = GetValue("MaintenanceMessage")
                Return If(String.IsNullOrWhiteSpace(message), "The control panel is in maintenance mode.", message)
            End Get
        End Property

        ''' <summary>Where maintenance mode sends the users it keeps out; Nothing when unset.</summary>
        Public ReadOnly Property MaintenanceRedirectUrl As String
            Get
                Dim url As String = GetValue("MaintenanceRedirectUrl")
                Return If(String.IsNullOrWhiteSpace(url), Nothing, url)
            End Get
        End Property

        Private Function Number(name As String) As Integer
            Dim value As Double
            Double.TryParse(GetValue(name), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, value)
            Return CInt(Math.Floor(value))
        End Function

        Public Shared Function GetSettings() As SystemSettings
            Return If(GetById(Of SystemSettings)(1), New SystemSettings With {.Id = 1})
        End Function
    End Class
End Namespace
