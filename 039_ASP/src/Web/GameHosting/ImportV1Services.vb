Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the page that imports version-1 game services (~/Interface/GameHosting/ImportV1Services.aspx):
    ''' hosts the ImportV1Services1 control.
    ''' </summary>
    Public Class ImportV1Services
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ImportV1Services1 As Global.Web.GameHosting.ImportV1Services1
    End Class
End Namespace
