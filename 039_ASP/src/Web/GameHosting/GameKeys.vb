Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameKeys.aspx: the keys of the game of ?gameid=, in the GameKeys1 list.
    ''' </summary>
    Public Class GameKeys
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameKeys1 As Global.Web.GameHosting.GameKeys1
    End Class
End Namespace
