Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game admin callback (~/Interface/GameHosting/CallBacks/GameAdmin.aspx): a
    ''' page of an empty form, for a signed-in user, that names no service and does no work of its own.
    ''' </summary>
    Public Class GameAdmin
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    End Class
End Namespace
