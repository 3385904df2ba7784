Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/MySupportTickets.aspx: the signed-in user's tickets, in the
    ''' MySupportTickets1 list.
    ''' </summary>
    Public Class MySupportTickets
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents MySupportTickets1 As Global.Web.Support.MySupportTickets1
    End Class
End Namespace
