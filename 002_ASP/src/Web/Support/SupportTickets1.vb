Imports TCAdmin.SDK.Objects
Imports TCAdmin.Support.SDK.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of the staff's ticket list (~/Interface/Support/UserControls/SupportTickets.ascx):
    ''' the tickets in a grid (a row opens the ticket; New opens one for a user). An administrator sees
    ''' every ticket, a sub administrator those of the departments it has access to and those assigned
    ''' to it. The page chooses the open tickets (the default), those assigned to the signed-in user
    ''' (AssignedOnly) or the closed ones (Closed).
    ''' </summary>
    Public Class SupportTickets1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridMySupportTickets As Global.Web.Base.Grid

        Public Property AssignedOnly As Boolean
        Public Property Closed As Boolean

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Me.GridMySupportTickets.Filter = Function(o)
                                                 Dim ticket As SupportTicket = DirectCast(o, SupportTicket)
                                                 Return ticket.IsClosed = Me.Closed AndAlso (Not Me.AssignedOnly OrElse ticket.AssignedTo = user.Id) AndAlso CanHandle(user, ticket)
                                             End Function
        End Sub

        ''' <summary>Whether the staff member sees and answers the ticket: an administrator always; a sub administrator when it is assigned the ticket or has access to its department.</summary>
        Public Shared Function CanHandle(user As User, ticket As SupportTicket) As Boolean
            If user.UserType = UserType.Admin Then Return True
            If user.UserType <> UserType.SubAdmin Then Return False
            If ticket.AssignedTo = user.Id Then Return True
            Dim category As SupportCategory = ObjectBase.GetById(Of SupportCategory)(ticket.SupportCategoryId)
            Return category IsNot Nothing AndAlso category.SubAdminAccess.Contains(user.Id)
        End Function
    End Class
End Namespace
