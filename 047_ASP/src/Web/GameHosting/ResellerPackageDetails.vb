Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's reseller package settings
    ''' (~/Interface/GameHosting/UserControls/ResellerPackageDetails.ascx): the games, servers and slots a
    ''' reseller package offers. The reseller package form has no place that loads a module's control, and
    ''' no page loads this one: it holds its fields only.
    ''' </summary>
    Public Class ResellerPackageDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelGames As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxGameServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelVoices As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxVoiceServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelServerSelection As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServerSelection As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents CheckBoxEnableTeamspeakReselling As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelTeamspeakServerSelection As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTeamspeakServerSelection As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelTeamspeakServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxTeamspeakServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelSlotsType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonAllSharedSlots As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSeparateGameVoiceSlots As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonAllSeparateSlots As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelSharedSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSharedSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRSharedSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxGameSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRGameSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxVoiceSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRVoiceSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelTeamspeakSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxTeamspeakSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRTeamspeakSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    End Class
End Namespace
