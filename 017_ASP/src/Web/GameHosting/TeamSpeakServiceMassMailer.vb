Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice services' part of the mass e-mail form
    ''' (~/Interface/GameHosting/UserControls/TeamSpeakServiceMassMailer.ascx): the voice server
    ''' records to choose; the mail goes to the owners of the voice services on the chosen ones.
    ''' </summary>
    Public Class TeamSpeakServiceMassMailer
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelTeamSpeakServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxTeamSpeakServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents TRTeamSpeakServers As System.Web.UI.HtmlControls.HtmlTableRow

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ' Loaded by the form when its type is chosen, so the list is filled on its first load.
            If Me.ListBoxTeamSpeakServers.Items.Count > 0 Then Return
            For Each server As TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer In ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)()
                Me.ListBoxTeamSpeakServers.Items.Add(New System.Web.UI.WebControls.ListItem(server.Name, server.Id.ToString()))
            Next
        End Sub

        ''' <summary>The owners of the voice services on the chosen voice server records.</summary>
        Public Function GetUsers() As List(Of User)
            Dim chosen As New List(Of Integer)()
            For Each item As System.Web.UI.WebControls.ListItem In Me.ListBoxTeamSpeakServers.Items
                If item.Selected Then chosen.Add(CInt(item.Value))
            Next
            Dim owners As IEnumerable(Of Integer) = ObjectBase.GetList(Of TeamSpeakService)().FindAll(Function(s) chosen.Contains(s.TeamSpeakId)).Select(Function(s) s.UserId).Distinct()
            Return owners.Select(Function(id) ObjectBase.GetById(Of User)(id)).Where(Function(u) u IsNot Nothing).ToList()
        End Function
    End Class
End Namespace
