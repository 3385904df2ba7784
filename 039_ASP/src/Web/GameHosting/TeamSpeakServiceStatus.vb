Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/TeamSpeakServiceStatus.aspx: the status of the voice service of ?tsid= and ?port=, in the server browser (the TeamSpeakServerBrowser1 control).
    ''' </summary>
    Public Class TeamSpeakServiceStatus
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TeamSpeakServerBrowser1 As Global.Web.GameHosting.TeamSpeakServerBrowser1
    End Class
End Namespace
