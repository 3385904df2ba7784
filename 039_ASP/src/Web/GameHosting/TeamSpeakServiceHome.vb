Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/TeamSpeakServiceHome.aspx: the voice service of ?tsid= and ?port=, in the TeamSpeakServiceInformation1 control.
    ''' </summary>
    Public Class TeamSpeakServiceHome
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TeamSpeakServiceInformation1 As Global.Web.GameHosting.TeamSpeakServiceInformation
    End Class
End Namespace
