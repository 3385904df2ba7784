Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the recipients of a mass e-mail to game services
    ''' (~/Interface/GameHosting/UserControls/ServiceMassMailer.ascx), which the mass e-mail form loads
    ''' for its "service" type: the users whose game services are on the servers chosen and of the
    ''' games chosen (a list with nothing chosen limits nothing), each once (GetUsers).
    ''' </summary>
    Public Class ServiceMassMailer
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents TRServers As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGames As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxGames As TCAdmin.SDK.Web.UI.ListBox

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.ListBoxServers.Items.Count > 0 OrElse Me.ListBoxGames.Items.Count > 0 Then Return
            For Each server As Server In ObjectBase.GetList(Of Server)()
                Me.ListBoxServers.Items.Add(New System.Web.UI.WebControls.ListItem(server.Name, server.Id.ToString()))
            Next
            For Each game As Game In ObjectBase.GetList(Of Game)()
                Me.ListBoxGames.Items.Add(New System.Web.UI.WebControls.ListItem(game.Name, game.Id.ToString()))
            Next
        End Sub

        Public Function GetUsers() As List(Of User)
            Dim servers As List(Of String) = Chosen(Me.ListBoxServers)
            Dim games As List(Of String) = Chosen(Me.ListBoxGames)
            Dim users As New List(Of User)()
            For Each service As Service In ObjectBase.GetList(Of Service)()
                If servers.Count > 0 AndAlso Not servers.Contains(service.ServerId.ToString()) Then Continue For
                If games.Count > 0 AndAlso Not games.Contains(service.GameId.ToString()) Then Continue For
                Dim user As User = ObjectBase.GetById(Of User)(service.UserId)
                If user IsNot Nothing AndAlso Not users.Exists(Function(u) u.Id = user.Id) Then users.Add(user)
            Next
            Return users
        End Function

        Private Shared Function Chosen(list As System.Web.UI.WebControls.ListBox) As List(Of String)
            Return list.Items.Cast(Of System.Web.UI.WebControls.ListItem)().Where(Function(i) i.Selected).Select(Function(i) i.Value).ToList()
        End Function
    End Class
End Namespace
