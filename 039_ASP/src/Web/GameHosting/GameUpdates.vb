Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameUpdates.aspx: the updates of the game of ?gameid=, in the GameUpdates1 list.
    ''' </summary>
    Public Class GameUpdates
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameUpdates1 As Global.Web.GameHosting.GameUpdates1
    End Class
End Namespace
