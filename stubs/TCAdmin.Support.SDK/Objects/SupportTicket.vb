' Stand-in for the support SDK's ticket (TCAdmin.Support.SDK.Objects.SupportTicket), kept in the
' object store: who opened it, its department, priority, status, subject and related service, whom
' it is assigned to, and its replies and private notes (SupportTicketReply). A reply moves the status
' (an answer of the staff: Answered; the user's reply to an answer: CustomerReply; the user's reply
' otherwise: Open) and reopens a closed ticket. The e-mail of a ticket goes through the mail settings
' (TCAdmin.SDK.Mail.MailSender).
Imports TCAdmin.SDK.Objects
Imports TCAdmin.Support.SDK.Resources.Objects

Namespace TCAdmin.Support.SDK.Objects
    Public Class SupportTicket
        Inherits ObjectBase

        Public ReadOnly Property TicketId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property SupportCategoryId As Integer
            Get
                Return CInt(If(GetValue("SupportCategoryId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("SupportCategoryId", value)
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

        Public Property Priority As SupportTicketPriority
            Get
                Return CType([Enum].Parse(GetType(SupportTicketPriority), If(GetValue("Priority"), "Low")), SupportTicketPriority)
            End Get
            Set(value As SupportTicketPriority)
                SetValue("Priority", value.ToString())
            End Set
        End Property

        Public Property Status As SupportTicketStatus
            Get
                Return CType([Enum].Parse(GetType(SupportTicketStatus), If(GetValue("Status"), "Open")), SupportTicketStatus)
            End Get
            Set(value As SupportTicketStatus)
                SetValue("Status", value.ToString())
            End Set
        End Property

        ''' <summary>The key of the user's service the ticket is about; empty: none.</summary>
        Public Property RelatedService As String
            Get
                Return If(GetValue("RelatedService"), String.Empty)
            End Get
            Set(value As String)
                SetValue("RelatedService", value)
            End Set
        End Property

        ''' <summary>The id of the administrator or sub administrator the ticket is assigned to; 0: none.</summary>
        Public Property AssignedTo As Integer
            Get
                Return CInt(If(GetValue("AssignedTo"), "0"))
            End Get
            Set(value As Integer)
                SetValue("AssignedTo", value)
            End Set
        End Property

        Public Property LastReplyOn As Date
            Get
                Return GetDate("LastReplyOn")
            End Get
            Set(value As Date)
                SetValue("LastReplyOn", value)
            End Set
        End Property

        Public ReadOnly Property Department As String
            Get
                Dim category As SupportCategory = GetById(Of SupportCategory)(Me.SupportCategoryId)
                Return If(category Is Nothing, String.Empty, category.Name)
            End Get
        End Property

        Public ReadOnly Property IsClosed As Boolean
            Get
                Return Me.Status = SupportTicketStatus.Closed
            End Get
        End Property

        ''' <summary>A grid of a user's tickets shows its number, subject, department, status, priority and last reply, in that order.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = ShownColumns()
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns.OrderBy(Function(c) If(c.Shown, Array.IndexOf(shown, c.Name), shown.Length)).ToList()
        End Function

        Protected Overridable Function ShownColumns() As String()
            Return {"TicketId", "Subject", "Department", "Status", "Priority", "LastReplyOn"}
        End Function

        ''' <summary>The messages of the ticket's history (privateNotes False) or its private notes, oldest first.</summary>
        Public Function GetReplies(privateNotes As Boolean) As List(Of SupportTicketReply)
            Return GetList(Of SupportTicketReply)().FindAll(Function(r) r.TicketId = Me.Id AndAlso r.IsPrivateNote = privateNotes)
        End Function

        ''' <summary>Adds the writer's message to the history (a staff member's is an answer) and saves the ticket with its new status.</summary>
        Public Function AddReply(writer As User, message As String) As SupportTicketReply
            Dim reply As New SupportTicketReply With {.TicketId = Me.Id, .UserId = writer.Id, .Message = message, .IsAdminReply = IsStaff(writer)}
            reply.Save()
            If reply.IsAdminReply Then
                Me.Status = SupportTicketStatus.Answered
            Else
                Me.Status = If(Me.Status = SupportTicketStatus.Answered, SupportTicketStatus.CustomerReply, SupportTicketStatus.Open)
            End If
            Me.LastReplyOn = reply.CreatedOn
            Me.Save()
            Return reply
        End Function

        Public Function AddNote(writer As User, message As String) As SupportTicketReply
            Dim note As New SupportTicketReply With {.TicketId = Me.Id, .UserId = writer.Id, .Message = message, .IsAdminReply = True, .IsPrivateNote = True}
            note.Save()
            Return note
        End Function

        ''' <summary>Deletes the ticket with its replies and notes.</summary>
        Public Shadows Sub Delete()
            GetList(Of SupportTicketReply)().FindAll(Function(r) r.TicketId = Me.Id).ForEach(Sub(r) r.Delete())
            MyBase.Delete()
        End Sub

        ''' <summary>Administrators and sub administrators are the support staff.</summary>
        Public Shared Function IsStaff(user As User) As Boolean
            Return user.UserType = UserType.Admin OrElse user.UserType = UserType.SubAdmin
        End Function

        ''' <summary>Mails the user (by the address it has), through the mail settings; False when the user has no address.</summary>
        Public Shared Function Notify(user As User, subject As String, body As String) As Boolean
            If user Is Nothing OrElse String.IsNullOrEmpty(user.Email) Then Return False
            TCAdmin.SDK.Mail.MailSender.Send(user.Email, subject, body)
            Return True
        End Function
    End Class

    ''' <summary>The staff's view of a ticket: kept with the tickets, its grid shows whose it is and whom it is assigned to too.</summary>
    <StoredWithBaseClass>
    Public Class SupportTicketAdmin
        Inherits SupportTicket

        Public ReadOnly Property UserName As String
            Get
                Return UserNameOf(Me.UserId)
            End Get
        End Property

        Public ReadOnly Property AssignedToName As String
            Get
                Return UserNameOf(Me.AssignedTo)
            End Get
        End Property

        ''' <summary>The user name of the user of this id; empty when there is none.</summary>
        Private Shared Function UserNameOf(id As Integer) As String
            Dim user As User = GetById(Of User)(id)
            Return If(user Is Nothing, String.Empty, user.UserName)
        End Function

        Protected Overrides Function ShownColumns() As String()
            Return {"TicketId", "Subject", "UserName", "Department", "Status", "Priority", "AssignedToName", "LastReplyOn"}
        End Function
    End Class
End Namespace
