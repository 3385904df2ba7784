' Stand-in for the SDK's user message object (TCAdmin.SDK.Objects.UserMessage): a notification the
' panel sent a user by e-mail, kept in the object store so that the user can read it again in the
' panel (My Notifications); it is unread until the user opens it.
Namespace TCAdmin.SDK.Objects
    Public Class UserMessage
        Inherits ObjectBase

        Public ReadOnly Property MessageId As Integer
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

        Public Property Subject As String
            Get
                Return GetValue("Subject")
            End Get
            Set(value As String)
                SetValue("Subject", value)
            End Set
        End Property

        Public Property Body As String
            Get
                Return GetValue("Body")
            End Get
            Set(value As String)
                SetValue("Body", value)
            End Set
        End Property

        ''' <summary>When the message was sent, in universal time.</summary>
        Public Property DateSent As Date
            Get
                Return GetDate("DateSent")
            End Get
            Set(value As Date)
                SetValue("DateSent", value)
            End Set
        End Property

        Public Property IsRead As Boolean
            Get
                Return GetValue("IsRead") = "True"
            End Get
            Set(value As Boolean)
                SetValue("IsRead", value)
            End Set
        End Property

        ''' <summary>A grid of messages shows the subject, when it was sent and whether it was read.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Subject", "DateSent", "IsRead"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function

        ''' <summary>Keeps a copy of a message sent to the user with this e-mail address, if there is one.</summary>
        Public Shared Sub Record(email As String, subject As String, body As String)
            Dim user As User = User.GetUserByEmail(email)
            If user Is Nothing Then Return
            Dim message As New UserMessage With {.UserId = user.UserId, .Subject = subject, .Body = body, .DateSent = Date.UtcNow}
            message.Save()
        End Sub
    End Class
End Namespace
