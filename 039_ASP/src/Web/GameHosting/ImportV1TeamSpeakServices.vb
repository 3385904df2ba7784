Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the page that imports version-1 voice services (~/Interface/GameHosting/ImportV1TeamSpeakServices.aspx):
    ''' hosts the ImportV1TeamSpeakServices1 control.
    ''' </summary>
    Public Class ImportV1TeamSpeakServices
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ImportV1TeamSpeakServices1 As Global.Web.GameHosting.ImportV1TeamSpeakServices1
    End Class
End Namespace
