Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameGuide.aspx: the GameGuide1 guide creates a
    ''' game step by step.
    ''' </summary>
    Public Class CreateGameGuide
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameGuide1 As Global.Web.GameHosting.GameGuide
    End Class
End Namespace
