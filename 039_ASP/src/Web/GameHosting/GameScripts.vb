Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameScripts.aspx: the scripts of the game of ?gameid=, in the GameScripts1 list.
    ''' </summary>
    Public Class GameScripts
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameScripts1 As Global.Web.GameHosting.GameScripts1
    End Class
End Namespace
