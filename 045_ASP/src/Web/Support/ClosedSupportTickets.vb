Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/ClosedSupportTickets.aspx: the closed tickets, in the
    ''' SupportTickets1 list.
    ''' </summary>
    Public Class ClosedSupportTickets
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SupportTickets1 As Global.Web.Support.SupportTickets1

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.SupportTickets1.Closed = True
        End Sub
    End Class
End Namespace
