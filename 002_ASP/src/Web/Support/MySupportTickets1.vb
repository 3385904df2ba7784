Imports TCAdmin.Support.SDK.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of a user's ticket list (~/Interface/Support/UserControls/MySupportTickets.ascx):
    ''' the signed-in user's tickets in a grid (a row opens the ticket; New opens a new one).
    ''' </summary>
    Public Class MySupportTickets1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridMySupportTickets As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim userId As Integer = TCAdmin.SDK.Web.Session.GetCurrentUser().Id
            Me.GridMySupportTickets.Filter = Function(o) DirectCast(o, SupportTicket).UserId = userId
        End Sub
    End Class
End Namespace
