Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's user package summary
    ''' (~/Interface/GameHosting/UserControls/UserPackageSummary.ascx), on the Summary tab of the user
    ''' package home (?userpackageid=): the slots of the package used and left, as its reseller package's
    ''' game hosting tab gives them (shared, separate for game and voice servers, or separate for each
    ''' kind). The slots used are those of the game, voice and TeamSpeak services of the package's user
    ''' and of the users it owns.
    ''' </summary>
    Public Class UserPackageSummary
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelSharedSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ProgressBarSharedSlots As Global.Web.Base.TextProgressBar
        Protected WithEvents LabelSharedSlotsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRSharedSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderSharedSlots As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelSeparateSlotsGameSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextProgressBarSeparateSlotsGameSlots As Global.Web.Base.TextProgressBar
        Protected WithEvents LabelSeparateSlotsGameSlotsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRSeparateSlotsGameSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelSeparateSlotsVoiceSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextProgressBarSeparateSlotsVoiceSlots As Global.Web.Base.TextProgressBar
        Protected WithEvents LabelSeparateSlotsVoiceSlotsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRSeparateSlotsVoiceSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderSeparateGameVoiceSlots As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelAllSeparateSlotsGameSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextProgressBarAllSeparateSlotsGameSlots As Global.Web.Base.TextProgressBar
        Protected WithEvents LabelAllSeparateSlotsGameSlotsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRAllSeparateSlotsGameSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelAllSeparateSlotsVoiceSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextProgressBarAllSeparateSlotsVoiceSlots As Global.Web.Base.TextProgressBar
        Protected WithEvents LabelAllSeparateSlotsVoiceSlotsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRAllSeparateSlotsVoiceSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelAllSeparateSlotsTeamSpeakSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextProgressBarAllSeparateSlotsTeamSpeakSlots As Global.Web.Base.TextProgressBar
        Protected WithEvents LabelAllSeparateSlotsTeamSpeakSlotsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRAllSeparateSlotsTeamSpeakSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderAllSeparateSlots As TCAdmin.SDK.Web.UI.PlaceHolder

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim userPackage As UserPackage = Global.Web.Base.UserSelection.GetSelectedUserPackage()
            Dim package As Package = If(userPackage Is Nothing, Nothing, ObjectBase.GetById(Of Package)(userPackage.PackageId))
            If package Is Nothing Then Return
            Dim owners As New HashSet(Of Integer)(ObjectBase.GetList(Of User)().FindAll(Function(u) u.OwnerId = userPackage.UserId).Select(Function(u) u.Id)) From {userPackage.UserId}
            Dim services As List(Of Service) = ObjectBase.GetList(Of Service)().FindAll(Function(s) owners.Contains(s.UserId) AndAlso s.Game IsNot Nothing)
            Dim gameSlots As Integer = services.Where(Function(s) Not s.Game.IsVoiceServer).Sum(Function(s) s.Slots)
            Dim voiceSlots As Integer = services.Where(Function(s) s.Game.IsVoiceServer).Sum(Function(s) s.Slots)
            Dim teamSpeakSlots As Integer = ObjectBase.GetList(Of TeamSpeakService)().Where(Function(s) owners.Contains(s.UserId)).Sum(Function(s) s.Slots)
            If package.Setting("AllSeparateSlots") = Boolean.TrueString Then
                Me.PlaceHolderAllSeparateSlots.Visible = True
                ShowSlots(Me.TextProgressBarAllSeparateSlotsGameSlots, Me.LabelAllSeparateSlotsGameSlotsDisplay, gameSlots, package.Setting("GameSlots"))
                ShowSlots(Me.TextProgressBarAllSeparateSlotsVoiceSlots, Me.LabelAllSeparateSlotsVoiceSlotsDisplay, voiceSlots, package.Setting("VoiceSlots"))
                ShowSlots(Me.TextProgressBarAllSeparateSlotsTeamSpeakSlots, Me.LabelAllSeparateSlotsTeamSpeakSlotsDisplay, teamSpeakSlots, package.Setting("TeamspeakSlots"))
            ElseIf package.Setting("SeparateGameVoiceSlots") = Boolean.TrueString Then
                Me.PlaceHolderSeparateGameVoiceSlots.Visible = True
                ShowSlots(Me.TextProgressBarSeparateSlotsGameSlots, Me.LabelSeparateSlotsGameSlotsDisplay, gameSlots, package.Setting("GameSlots"))
                ShowSlots(Me.TextProgressBarSeparateSlotsVoiceSlots, Me.LabelSeparateSlotsVoiceSlotsDisplay, voiceSlots + teamSpeakSlots, package.Setting("VoiceSlots"))
            Else
                Me.PlaceHolderSharedSlots.Visible = True
                ShowSlots(Me.ProgressBarSharedSlots, Me.LabelSharedSlotsDisplay, gameSlots + voiceSlots + teamSpeakSlots, package.Setting("SharedSlots"))
            End If
        End Sub

        ''' <summary>Slots used of the package's (a setting; unset: none), and how many are left.</summary>
        Private Shared Sub ShowSlots(bar As Global.Web.Base.TextProgressBar, display As TCAdmin.SDK.Web.UI.Label, used As Integer, slots As String)
            Dim maximum As Integer
            Integer.TryParse(slots, maximum)
            bar.Maximum = maximum
            bar.Used = used
            display.Text = Math.Max(0, maximum - used) & " left"
        End Sub
    End Class
End Namespace
