Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/CreateSupportTicket.aspx: the SupportTicketDetails1 form opens
    ''' a ticket for a user chosen by the staff.
    ''' </summary>
    Public Class CreateSupportTicket
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SupportTicketDetails1 As Global.Web.Support.SupportTicketDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.SupportTicketDetails1.NewTicketMode = True
        End Sub
    End Class
End Namespace
