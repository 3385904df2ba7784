Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameLink.aspx: the GameLinkDetails1 form edits the link of ?linkid= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameLink
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameLinkDetails1 As Global.Web.GameHosting.GameLinkDetails
    End Class
End Namespace
