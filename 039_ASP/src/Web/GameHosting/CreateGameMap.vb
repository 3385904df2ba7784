Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameMap.aspx: the GameMapDetails1 form makes a new map pack of the game of ?gameid=.
    ''' </summary>
    Public Class CreateGameMap
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameMapDetails1 As Global.Web.GameHosting.GameMapDetails
    End Class
End Namespace
