Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameCustomVariable.aspx: the GameCustomVariableDetails1 form makes a new custom variable of the game of ?gameid=.
    ''' </summary>
    Public Class CreateGameCustomVariable
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameCustomVariableDetails1 As Global.Web.GameHosting.GameCustomVariableDetails
    End Class
End Namespace
