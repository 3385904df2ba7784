Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameMod.aspx: the GameModDetails1 form edits the mod of ?modid= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameMod
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameModDetails1 As Global.Web.GameHosting.GameModDetails
    End Class
End Namespace
