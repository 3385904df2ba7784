Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/TeamSpeakServerBrowser.aspx: the voice server browser of the voice service of ?tsid= and ?port= (the TeamSpeakServerBrowser1 control).
    ''' </summary>
    Public Class TeamSpeakServerBrowser
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TeamSpeakServerBrowser1 As Global.Web.GameHosting.TeamSpeakServerBrowser1
    End Class
End Namespace
