Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice server records list (~/Interface/GameHosting/UserControls/TeamSpeakServers.ascx):
    ''' the markup's grid lists the records and opens the create and edit pages.
    ''' </summary>
    Public Class TeamSpeakServers1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridTeampeakServers As Global.Web.Base.Grid
    End Class
End Namespace
