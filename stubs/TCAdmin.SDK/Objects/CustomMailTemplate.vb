' Stand-in for the SDK's mail template object (TCAdmin.SDK.Objects.CustomMailTemplate): a mail the
' panel sends a user, kept in the object store: its name, whether it may be sent, the sender, the
' other recipients, and the subject and HTML and plain text bodies, which may hold the variables of
' the user it is sent to.
Imports System.Net.Mail
Imports System.Web

Namespace TCAdmin.SDK.Objects
    Public Class CustomMailTemplate
        Inherits ObjectBase

        ''' <summary>The variables a mail may hold, filled from the user it is sent to.</summary>
        Public Shared ReadOnly UserVariables As New Dictionary(Of String, Func(Of User, String)) From {
            {"$[User.UserName]", Function(u) u.UserName},
            {"$[User.FirstName]", Function(u) u.FirstName},
            {"$[User.LastName]", Function(u) u.LastName},
            {"$[User.Email]", Function(u) u.Email}}

        ''' <summary>The key lists of templates choose it by.</summary>
        Public ReadOnly Property UniqueKeyValue As String
            Get
                Return Me.Id.ToString(System.Globalization.CultureInfo.InvariantCulture)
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

        ''' <summary>A disabled template is not sent.</summary>
        Public Property Enabled As Boolean
            Get
                Return CBool(If(GetValue("Enabled"), "True"))
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        Public Property Subject As String
            Get
                Return GetValue("Subject")
            End Get
            Set(value As String)
                SetValue("Subject", value)
            End Set
        End Property

        Public Property FromName As String
            Get
                Return GetValue("FromName")
            End Get
            Set(value As String)
                SetValue("FromName", value)
            End Set
        End Property

        Public Property FromEmail As String
            Get
                Return GetValue("FromEmail")
            End Get
            Set(value As String)
                SetValue("FromEmail", value)
            End Set
        End Property

        ''' <summary>Addresses the mail also goes to, separated by commas, semicolons or spaces.</summary>
        Public Property ToEmails As String
            Get
                Return GetValue("ToEmails")
            End Get
            Set(value As String)
                SetValue("ToEmails", value)
            End Set
        End Property

        Public Property CcEmails As String
            Get
                Return GetValue("CcEmails")
            End Get
            Set(value As String)
                SetValue("CcEmails", value)
            End Set
        End Property

        Public Property BccEmails As String
            Get
                Return GetValue("BccEmails")
            End Get
            Set(value As String)
                SetValue("BccEmails", value)
            End Set
        End Property

        Public Property HtmlBody As String
            Get
                Return GetValue("HtmlBody")
            End Get
            Set(value As String)
                SetValue("HtmlBody", value)
            End Set
        End Property

        Public Property TextBody As String
            Get
                Return GetValue("TextBody")
            End Get
            Set(value As String)
                SetValue("TextBody", value)
            End Set
        End Property

        ''' <summary>A grid of templates shows the name, the subject and whether it is enabled.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "Subject", "Enabled"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function

        ''' <summary>
        ''' Sends the template to the user (and to its other recipients), with the user's variables
        ''' filled in, and keeps it as the user's notification. A disabled template is not sent.
        ''' </summary>
        Public Function Send(user As User) As Boolean
            If Not Me.Enabled Then Return False
            Dim subject As String = Fill(Me.Subject, user, False)
            Dim html As String = Fill(Me.HtmlBody, user, True)
            Dim text As String = Fill(Me.TextBody, user, False)
            Using message As MailMessage = NewMessage(Me.FromEmail, Me.FromName, subject, html, text)
                If Not String.IsNullOrEmpty(user.Email) Then message.To.Add(user.Email)
                AddAddresses(message.To, Me.ToEmails)
                AddAddresses(message.CC, Me.CcEmails)
                AddAddresses(message.Bcc, Me.BccEmails)
                If message.To.Count + message.CC.Count + message.Bcc.Count > 0 Then Mail.MailSender.Send(message)
            End Using
            Dim notification As New UserMessage With {.UserId = user.UserId, .Subject = subject, .Body = If(text.Length > 0, text, html), .DateSent = Date.UtcNow}
            notification.Save()
            Return True
        End Function

        ''' <summary>A message with both bodies (the mail client chooses which to show), each signed, from the sender when one is given.</summary>
        Public Shared Function NewMessage(fromEmail As String, fromName As String, subject As String, html As String, text As String) As MailMessage
            Dim message As New MailMessage()
            If html.Length > 0 Then html = Mail.MailSender.Sign(html, True)
            If text.Length > 0 Then text = Mail.MailSender.Sign(text, False)
            If Not String.IsNullOrWhiteSpace(fromEmail) Then message.From = New MailAddress(fromEmail.Trim(), If(fromName, String.Empty).Trim())
            message.Subject = subject
            message.Body = If(text.Length > 0, text, html)
            message.IsBodyHtml = text.Length = 0
            If text.Length > 0 AndAlso html.Length > 0 Then message.AlternateViews.Add(AlternateView.CreateAlternateViewFromString(html, Nothing, "text/html"))
            Return message
        End Function

        ''' <summary>The text with the user's variables filled in (HTML-encoded in an HTML text).</summary>
        Public Shared Function Fill(text As String, user As User, html As Boolean) As String
            If String.IsNullOrEmpty(text) Then Return String.Empty
            For Each variable As KeyValuePair(Of String, Func(Of User, String)) In UserVariables
                Dim value As String = If(variable.Value(user), String.Empty)
                text = text.Replace(variable.Key, If(html, HttpUtility.HtmlEncode(value), value))
            Next
            Return text
        End Function

        Private Shared Sub AddAddresses(addresses As MailAddressCollection, list As String)
            For Each address As String In If(list, String.Empty).Split(New Char() {","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
                addresses.Add(address)
            Next
        End Sub
    End Class
End Namespace
