' Stand-in for the support SDK's display enums (TCAdmin.Support.SDK.Resources.Objects): the lists
' and labels that name them by EnumType show their members.
Namespace TCAdmin.Support.SDK.Resources.Objects
    Public Enum SupportTicketPriority
        Low
        Medium
        High
        Urgent
    End Enum

    ''' <summary>Open: waiting for the staff; Answered: the staff replied last; CustomerReply: the user replied to an answer; Closed.</summary>
    Public Enum SupportTicketStatus
        Open
        Answered
        CustomerReply
        Closed
    End Enum

    ''' <summary>How a staff member who replies is named to the user in a ticket's history.</summary>
    Public Enum UserDisplayName
        FullName
        FirstName
        UserName
        CompanyName
    End Enum
End Namespace
