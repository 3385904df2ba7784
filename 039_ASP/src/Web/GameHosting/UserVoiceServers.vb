Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/UserVoiceServers.aspx: the voice servers of the user of ?userid=, in the VoiceServers1 list.
    ''' </summary>
    Public Class UserVoiceServers
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents VoiceServers1 As Global.Web.GameHosting.VoiceServers1
    End Class
End Namespace
