Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameConfigFile.aspx?gameid=&amp;configfileid=: the
    ''' GameConfigFileDetails1 form edits the game's config file.
    ''' </summary>
    Public Class EditGameConfigFile
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameConfigFileDetails1 As GameConfigFileDetails
    End Class
End Namespace
