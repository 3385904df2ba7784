Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/TeamSpeakServers.aspx: the voice server records, in the TeamSpeakServer1 list.
    ''' </summary>
    Public Class TeamSpeakServers
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TeamSpeakServer1 As Global.Web.GameHosting.TeamSpeakServers1
    End Class
End Namespace
