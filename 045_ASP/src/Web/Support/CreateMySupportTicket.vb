Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/CreateMySupportTicket.aspx: the MySupportTicketDetails1 form
    ''' opens a ticket of the signed-in user.
    ''' </summary>
    Public Class CreateMySupportTicket
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents MySupportTicketDetails1 As Global.Web.Support.MySupportTicketDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.MySupportTicketDetails1.NewTicketMode = True
        End Sub
    End Class
End Namespace
