Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameLink.aspx: the GameLinkDetails1 form makes a new link of the game of ?gameid=.
    ''' </summary>
    Public Class CreateGameLink
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameLinkDetails1 As Global.Web.GameHosting.GameLinkDetails
    End Class
End Namespace
