Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameCustomVariables.aspx: the custom variables of the game of ?gameid=, in the GameCustomVariables1 list.
    ''' </summary>
    Public Class GameCustomVariables
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameCustomVariables1 As Global.Web.GameHosting.GameCustomVariables1
    End Class
End Namespace
