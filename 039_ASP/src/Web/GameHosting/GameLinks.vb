Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameLinks.aspx: the links of the game of ?gameid=, in the GameLinks1 list.
    ''' </summary>
    Public Class GameLinks
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameLinks1 As Global.Web.GameHosting.GameLinks1
    End Class
End Namespace
