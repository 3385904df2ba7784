Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServicePlayers.ascx): whether the running service's game server answers its query; one that does not respond (as the query stand-in answers) shows a dash.
    ''' </summary>
    Public Class ServicePlayers
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelPlayers As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim service As Service = RunningService(Me)
            If service Is Nothing OrElse service.Game Is Nothing Then Return
            Dim answer As TCAdmin.GameHosting.SDK.GameQueryResult = TCAdmin.GameHosting.SDK.GameQuery.Query(service.IpAddress, service.QueryPort, service.Game.QueryProtocol)
            Me.LabelPlayers.Text = If(answer.Responded, String.Empty, "-")
        End Sub
    End Class
End Namespace
