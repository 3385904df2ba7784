Namespace ASP
    ''' <summary>
    ''' Builds no controls; all behaviour comes from TeamSpeakUserEdit.
    ''' </summary>
    Partial Public Class interface_gamehosting_usercontrols_grid_teamspeakuseredit_ascx
        Inherits Global.Web.GameHosting.TeamSpeakUserEdit

    End Class
End Namespace
