Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's user package summary
    ''' (~/Interface/GameHosting/UserControls/UserPackageSummary.ascx): the slots of a package used and left.
    ''' Its slots are the reseller package's game hosting settings, which no form keeps (ResellerPackageDetails
    ''' is loaded by nothing), and no page loads it: it holds its fields only.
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
    End Class
End Namespace
