Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameConfigFiles.aspx?gameid=: the game's config files,
    ''' in the GameConfigFiles1 list.
    ''' </summary>
    Public Class GameConfigFiles
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameConfigFiles1 As GameConfigFiles1
    End Class
End Namespace
