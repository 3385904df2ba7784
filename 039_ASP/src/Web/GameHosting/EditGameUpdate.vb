Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameUpdate.aspx: the GameUpdateDetails1 form edits the update of ?updateid= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameUpdate
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameUpdateDetails1 As Global.Web.GameHosting.GameUpdateDetails
    End Class
End Namespace
