Imports TCAdmin.GameHosting.SDK.Objects

''' <summary>
''' Code-behind of a service's game switcher (~/Interface/GameHosting/UserControls/ServiceGameSwitcher.ascx):
''' the games the service of ?serviceid= can switch to, and whether with their default values or
''' through the configuration editor, now or at a time. Switching its files is the monitor's work
''' (not here yet).
''' </summary>
Public Class ServiceGameSwitcher1
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
    Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
    Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripSwitch As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
    Protected WithEvents LabelSwitchTo As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListSwitchTo As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelSwitchUsing As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents TRSwitchUsing As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents PlaceHolderSwitchSettings As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelScheduleSwitch As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonSwitchNow As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonSwitchTime As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelCreateTime As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DateTimeSwitchTime As Web.Base.DateTimePicker
    Protected WithEvents PanelAdvanced As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPageSwitch As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

    ''' <summary>Fills the list of the games the service can switch to (on every request, before the posted values load).</summary>
    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Dim service As Service = Service.GetSelectedService()
        If service Is Nothing Then Return
        For Each game As Game In TCAdmin.SDK.Objects.ObjectBase.GetList(Of Game)().FindAll(Function(g) g.Id <> service.GameId AndAlso Not g.IsGameTemplate AndAlso Not g.IsVoiceServer)
            Me.DropDownListSwitchTo.Items.Add(New System.Web.UI.WebControls.ListItem(game.Name, game.Id.ToString()))
        Next
    End Sub

    ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Dim service As Service = Service.GetSelectedService()
        Me.PanelContainer.Visible = service IsNot Nothing
    End Sub
End Class
