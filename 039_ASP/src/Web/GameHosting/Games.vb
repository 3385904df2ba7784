Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the games page (~/Interface/GameHosting/Games.aspx): the Games1 control lists the games.
    ''' </summary>
    Public Class Games
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents Games1 As Global.Web.GameHosting.Games1
    End Class
End Namespace
