Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/MySupportTicket.aspx: the signed-in user's ticket of
    ''' ?ticketid= and its history, with a reply, in the MySupportTicketDetails1 form.
    ''' </summary>
    Public Class MySupportTicket
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents MySupportTicketDetails1 As Global.Web.Support.MySupportTicketDetails
    End Class
End Namespace
