Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditGameCustomVariable.aspx: the GameCustomVariableDetails1 form edits the custom variable of ?variableid= of the game of ?gameid=.
    ''' </summary>
    Public Class EditGameCustomVariable
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameCustomVariableDetails1 As Global.Web.GameHosting.GameCustomVariableDetails
    End Class
End Namespace
