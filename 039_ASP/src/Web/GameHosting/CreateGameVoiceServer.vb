Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateGameVoiceServer.aspx: the CreateGameVoiceServer1
    ''' form of a new game server with its voice server.
    ''' </summary>
    Public Class CreateGameVoiceServer
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents CreateGameVoiceServer1 As Global.Web.GameHosting.CreateGameVoiceServer1
    End Class
End Namespace
