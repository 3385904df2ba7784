Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameKey.aspx: the GameKeyDetails1 form edits the key of ?gamekey= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameKey
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameKeyDetails1 As Global.Web.GameHosting.GameKeyDetails
    End Class
End Namespace
