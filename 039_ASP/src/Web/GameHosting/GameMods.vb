Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameMods.aspx: the mods of the game of ?gameid=, in the GameMods1 list.
    ''' </summary>
    Public Class GameMods
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameMods1 As Global.Web.GameHosting.GameMods1
    End Class
End Namespace
