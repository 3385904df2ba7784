Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameKey.aspx: the GameKeyDetails1 form makes a new key of the game of ?gameid=.
    ''' </summary>
    Public Class CreateGameKey
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameKeyDetails1 As Global.Web.GameHosting.GameKeyDetails
    End Class
End Namespace
