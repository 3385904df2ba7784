Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/SupportTickets.aspx: the open tickets the signed-in staff
    ''' member handles, in the SupportTickets1 list.
    ''' </summary>
    Public Class SupportTickets
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SupportTickets1 As Global.Web.Support.SupportTickets1
    End Class
End Namespace
