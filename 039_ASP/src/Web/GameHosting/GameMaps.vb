Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameMaps.aspx: the map packs of the game of ?gameid=, in the GameMaps1 list.
    ''' </summary>
    Public Class GameMaps
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameMaps1 As Global.Web.GameHosting.GameMaps1
    End Class
End Namespace
