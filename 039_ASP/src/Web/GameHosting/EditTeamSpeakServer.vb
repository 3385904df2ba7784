Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditTeamSpeakServer.aspx: the TeamSpeakServerDetails1 form edits the voice server record of ?tsid=.
    ''' </summary>
    Public Class EditTeamSpeakServer
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TeamSpeakServerDetails1 As Global.Web.GameHosting.TeamSpeakServerDetails
    End Class
End Namespace
