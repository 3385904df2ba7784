Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameScript.aspx: the GameScriptDetails1 form edits the script of ?scriptid= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameScript
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameScriptDetails1 As Global.Web.GameHosting.GameScriptDetails
    End Class
End Namespace
