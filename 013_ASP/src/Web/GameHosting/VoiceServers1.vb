Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice servers list (~/Interface/GameHosting/UserControls/VoiceServers.ascx):
    ''' the TeamSpeak voice services (opened by their record's id and port) and the other voice
    ''' servers (game services of a voice server game) of the user of ?userid=, or without it those
    ''' of the signed-in user (an administrator's: everyone's).
    ''' </summary>
    Public Class VoiceServers1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabTeamSpeakServers As Telerik.Web.UI.RadTab
        Protected WithEvents TabOtherVoiceServers As Telerik.Web.UI.RadTab
        Protected WithEvents TabTeamSpeakServers2 As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripVoiceServers As Telerik.Web.UI.RadTabStrip
        Protected WithEvents GridTeamSpeakServers As Global.Web.Base.Grid
        Protected WithEvents PageViewTeamSpeakServers As Telerik.Web.UI.RadPageView
        Protected WithEvents GridVoiceServers As Global.Web.Base.Grid
        Protected WithEvents PageViewOtherVoiceServers As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageVoiceServers As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Set by the pages that list voice servers.</summary>
        Public Property VoiceServerList As Boolean

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = Global.Web.Base.UserSelection.GetSelectedUser()
            Dim everyone As Boolean = String.IsNullOrEmpty(Me.Request.QueryString("userid")) AndAlso user IsNot Nothing AndAlso Global.Web.Base.UserSelection.IsAdministrator(user)
            Dim userId As Integer = If(user Is Nothing, -1, user.Id)
            Me.GridTeamSpeakServers.DataKeyNames = New String() {"TeamSpeakId", "Port"}
            Me.GridTeamSpeakServers.Filter = Function(o) everyone OrElse DirectCast(o, TeamSpeakService).UserId = userId
            Dim voiceGames As List(Of Integer) = ObjectBase.GetList(Of Game)().FindAll(Function(g) g.IsVoiceServer).ConvertAll(Function(g) g.Id)
            Me.GridVoiceServers.Filter = Function(o) voiceGames.Contains(DirectCast(o, Service).GameId) AndAlso (everyone OrElse DirectCast(o, Service).UserId = userId)
        End Sub
    End Class
End Namespace
