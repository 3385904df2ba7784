Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateTeamSpeakServer.aspx: the TeamSpeakServerDetails form makes a new voice server record.
    ''' </summary>
    Public Class CreateTeamSpeakServer
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TeamSpeakServerDetails As Global.Web.GameHosting.TeamSpeakServerDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TeamSpeakServerDetails.NewMode = True
        End Sub
    End Class
End Namespace
