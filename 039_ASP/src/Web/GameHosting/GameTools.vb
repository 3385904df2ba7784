Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game tools page (~/Interface/GameHosting/GameTools.aspx): the GameTools1 control holds the tools.
    ''' </summary>
    Public Class GameTools
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameTools1 As Global.Web.GameHosting.GameTools1
    End Class
End Namespace
