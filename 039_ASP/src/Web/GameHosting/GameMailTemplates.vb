Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameMailTemplates.aspx: the mail templates of the game of
    ''' ?gameid=, in the GameMailTemplates1 form.
    ''' </summary>
    Public Class GameMailTemplates
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameMailTemplates1 As Global.Web.GameHosting.GameMailTemplates1
    End Class
End Namespace
