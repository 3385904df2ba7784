Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameConfigFileFormBuilder.aspx?gameid=&amp;configfileid=:
    ''' the configuration editor of a game's config file, in GameConfigFileFormBuilder1.
    ''' </summary>
    Public Class GameConfigFileFormBuilder
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameConfigFileFormBuilder1 As GameConfigFileFormBuilder1
    End Class
End Namespace
