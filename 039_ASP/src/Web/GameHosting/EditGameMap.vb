Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameMap.aspx: the GameMapDetails1 form edits the map pack of ?mpackid= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameMap
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameMapDetails1 As Global.Web.GameHosting.GameMapDetails
    End Class
End Namespace
