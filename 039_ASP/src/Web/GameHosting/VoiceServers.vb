Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/VoiceServers.aspx: the voice servers, in the VoiceServers1 list.
    ''' </summary>
    Public Class VoiceServers
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents VoiceServers1 As Global.Web.GameHosting.VoiceServers1
    End Class
End Namespace
