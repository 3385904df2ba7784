Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/AssignedSupportTickets.aspx: the open tickets assigned to the
    ''' signed-in staff member, in the SupportTickets1 list.
    ''' </summary>
    Public Class AssignedSupportTickets
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SupportTickets1 As Global.Web.Support.SupportTickets1

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.SupportTickets1.AssignedOnly = True
        End Sub
    End Class
End Namespace
