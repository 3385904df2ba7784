Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/SupportTicket.aspx: the staff's view of the ticket of
    ''' ?ticketid= (reply, private notes, options) in the SupportTicketDetails1 form.
    ''' </summary>
    Public Class SupportTicket
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SupportTicketDetails1 As Global.Web.Support.SupportTicketDetails
    End Class
End Namespace
