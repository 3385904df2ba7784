' Stand-in for the support SDK's ticket reply (TCAdmin.Support.SDK.Objects.SupportTicketReply), kept
' in the object store: a message of a ticket's history, or a private note of the staff, with who
' wrote it. Attachments are not kept (the handlers that would serve them are not in the files).
Namespace TCAdmin.Support.SDK.Objects
    Public Class SupportTicketReply
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public ReadOnly Property ReplyId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property TicketId As Integer
            Get
                Return CInt(If(GetValue("TicketId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("TicketId", value)
            End Set
        End Property

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property Message As String
            Get
                Return GetValue("Message")
            End Get
            Set(value As String)
                SetValue("Message", value)
            End Set
        End Property

        ''' <summary>Written by an administrator or sub administrator.</summary>
        Public Property IsAdminReply As Boolean
            Get
                Return CBool(If(GetValue("IsAdminReply"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IsAdminReply", value)
            End Set
        End Property

        ''' <summary>A note only the staff see.</summary>
        Public Property IsPrivateNote As Boolean
            Get
                Return CBool(If(GetValue("IsPrivateNote"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IsPrivateNote", value)
            End Set
        End Property

        Public ReadOnly Property Owner As TCAdmin.SDK.Objects.User
            Get
                Return GetById(Of TCAdmin.SDK.Objects.User)(Me.UserId)
            End Get
        End Property

        ''' <summary>The writer's first and last name, else user name; a user since deleted shows as its id.</summary>
        Public ReadOnly Property OwnerFullDisplayName As String
            Get
                Dim user As TCAdmin.SDK.Objects.User = Me.Owner
                If user Is Nothing Then Return "#" & Me.UserId
                Dim name As String = (If(user.FirstName, String.Empty) & " " & If(user.LastName, String.Empty)).Trim()
                Return If(name.Length > 0, name, user.UserName)
            End Get
        End Property

        Public ReadOnly Property Attachments As Object()
            Get
                Return New Object() {}
            End Get
        End Property
    End Class
End Namespace
