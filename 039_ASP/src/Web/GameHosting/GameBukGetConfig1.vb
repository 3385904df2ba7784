Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameBukGetConfig.aspx: the GameBukGetConfig1 control
    ''' holds the BukGet settings of the game of ?gameid=.
    ''' </summary>
    Public Class GameBukGetConfig1
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameBukGetConfig1 As Global.Web.GameHosting.GameBukGetConfig
    End Class
End Namespace
