Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameScript.aspx: the GameScriptDetails1 form makes a new script of the game of ?gameid=.
    ''' </summary>
    Public Class CreateGameScript
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameScriptDetails1 As Global.Web.GameHosting.GameScriptDetails
    End Class
End Namespace
