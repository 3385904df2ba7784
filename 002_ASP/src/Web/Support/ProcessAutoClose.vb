Imports TCAdmin.SDK.Objects
Imports TCAdmin.Support.SDK.Objects
Imports TCAdmin.Support.SDK.Resources.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of the support system's recurring action (~/Interface/Support/UserControls/ProcessAutoClose.ascx):
    ''' the action has no settings (its markup is empty); running it (Run) closes each ticket the staff
    ''' answered at least the support settings' AutoCloseTickets days ago and the user left unanswered.
    ''' </summary>
    Public Class ProcessAutoClose
        Inherits TCAdmin.SDK.Web.UI.UserControl

        ''' <summary>Closes the answered tickets whose last reply is the settings' days older than now (universal time); none when those are 0. Returns how many it closed.</summary>
        Public Shared Function Run(now As Date) As Integer
            Dim days As Integer = TCAdmin.Support.SDK.Objects.SupportSettings.GetSettings().AutoCloseTickets
            If days <= 0 Then Return 0
            Dim closed As Integer = 0
            For Each ticket As SupportTicket In ObjectBase.GetList(Of SupportTicket)()
                If ticket.Status <> SupportTicketStatus.Answered OrElse ticket.LastReplyOn.AddDays(days) > now Then Continue For
                ticket.Status = SupportTicketStatus.Closed
                ticket.Save()
                SupportTicket.Notify(ObjectBase.GetById(Of User)(ticket.UserId), "Ticket #" & ticket.TicketId & " closed: " & ticket.Subject,
                    "Your support ticket """ & ticket.Subject & """ was closed as it had no reply for " & days & " days.")
                closed += 1
            Next
            Return closed
        End Function
    End Class
End Namespace
