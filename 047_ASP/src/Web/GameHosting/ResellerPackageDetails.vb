Imports System.Web.UI
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's reseller package settings
    ''' (~/Interface/GameHosting/UserControls/ResellerPackageDetails.ascx), a tab of the reseller package
    ''' form: the games (game and voice servers), servers and TeamSpeak servers a reseller package offers,
    ''' and its slots: shared by all services, separate for game and voice servers, or separate for
    ''' each kind (the rows of the chosen kind show; shared until one is chosen). Kept with the package
    ''' by name (SettingsFields.Named: GameServers, AllSharedSlots, SharedSlots...); the package
    ''' summary reads the slots.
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

        Private Function Settings() As Dictionary(Of Control, String)
            Return Global.Web.Base.SettingsFields.Named(ListBoxGameServers, ListBoxVoiceServers, DropDownListServerSelection, ListBoxServers,
                CheckBoxEnableTeamspeakReselling, DropDownListTeamspeakServerSelection, ListBoxTeamspeakServers, RadioButtonAllSharedSlots,
                RadioButtonSeparateGameVoiceSlots, RadioButtonAllSeparateSlots, NumericTextBoxSharedSlots, NumericTextBoxGameSlots,
                NumericTextBoxVoiceSlots, NumericTextBoxTeamspeakSlots)
        End Function

        Public Sub LoadSettings(package As Package)
            Dim games As List(Of Game) = ObjectBase.GetList(Of Game)()
            Me.ListBoxGameServers.DataSource = GameItems(games.FindAll(Function(g) Not g.IsVoiceServer))
            Me.ListBoxVoiceServers.DataSource = GameItems(games.FindAll(Function(g) g.IsVoiceServer))
            Me.ListBoxServers.DataSource = ObjectBase.GetList(Of Server)()
            Me.ListBoxTeamspeakServers.DataSource = ObjectBase.GetList(Of TeamSpeakServer)()
            For Each list As TCAdmin.SDK.Web.UI.ListBox In {ListBoxGameServers, ListBoxVoiceServers, ListBoxServers, ListBoxTeamspeakServers}
                list.DataBind()
            Next
            Me.RadioButtonAllSharedSlots.Checked = True
            Global.Web.Base.SettingsFields.ShowSettings(package, Settings())
        End Sub

        Public Sub SaveSettings(package As Package)
            Global.Web.Base.SettingsFields.TakeSettings(package, Settings())
        End Sub

        ''' <summary>The games as the game lists show them: by name, with their operating system.</summary>
        Private Shared Function GameItems(games As List(Of Game)) As IEnumerable
            Return games.Select(Function(g) New With {.GameId = g.Id, .NameWithOperatingSystem = g.Name & If(g.OperatingSystem = 0, String.Empty, " (" & CType(g.OperatingSystem, TCAdmin.SDK.Resources.Objects.OperatingSystem).ToString() & ")")}).ToList()
        End Function

        ''' <summary>The slot rows of the kind of slots chosen.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRSharedSlots.Visible = Me.RadioButtonAllSharedSlots.Checked
            Me.TRGameSlots.Visible = Not Me.RadioButtonAllSharedSlots.Checked
            Me.TRVoiceSlots.Visible = Not Me.RadioButtonAllSharedSlots.Checked
            Me.TRTeamspeakSlots.Visible = Me.RadioButtonAllSeparateSlots.Checked
        End Sub
    End Class
End Namespace
