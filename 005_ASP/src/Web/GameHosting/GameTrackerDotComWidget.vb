Imports System.Web.UI.HtmlControls
Imports TCAdmin.GameHosting.SDK.Objects
Imports Web.Base

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the GameTracker.com home widget
    ''' (~/Interface/GameHosting/UserControls/Widgets/GameTrackerDotComWidget.ascx): one of the user's
    ''' game services and how its GameTracker.com statistics are shown, kept with the widget
    ''' (UserWidget). The statistics come from GameTracker.com, which can't be had here: the panel
    ''' shows the chosen service, or that the user has none.
    ''' </summary>
    Public Class GameTrackerDotComWidget
        Inherits TCAdmin.SDK.Web.Widgets.WidgetBase

        Protected WithEvents XmlHttpPanel1 As TCAdmin.SDK.Web.UI.XmlHttpPanel
        Protected WithEvents GroupBoxGeneralSettings As HtmlGenericControl
        Protected WithEvents LabelSettingsLegend As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServices As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelRefreshInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxRefreshInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelCpuIntervalSeconds As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents GroupBoxGameTrackerFeatures As HtmlGenericControl
        Protected WithEvents LabelFeatures As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTheme As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListThemes As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxShowCurrentPlayers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRCurrentMap As HtmlTableRow
        Protected WithEvents CheckBoxShowCurrentMap As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTopPlayers As HtmlTableRow
        Protected WithEvents CheckBoxShowTopPlayers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxShowBlogs As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelStats As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelSave As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents ButtonSave As TCAdmin.SDK.Web.UI.Button

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ' Once, when the widget is first drawn (also when it was just added on a postback).
            If Me.ViewState("Loaded") IsNot Nothing Then Return
            Me.ViewState("Loaded") = True
            Dim userId As Integer = TCAdmin.SDK.Web.Session.GetCurrentUser().UserId
            Me.DropDownListServices.DataSource = TCAdmin.SDK.Objects.ObjectBase.GetList(Of Service)().FindAll(Function(s) s.UserId = userId)
            Me.DropDownListServices.DataBind()
            Dim widget As UserWidget = UserWidget.ForWidget(Me)
            If Me.DropDownListServices.Items.FindByValue(widget.GetSetting("ServiceId")) IsNot Nothing Then Me.DropDownListServices.SelectedValue = widget.GetSetting("ServiceId")
            If Me.DropDownListThemes.Items.FindByValue(widget.GetSetting("Theme")) IsNot Nothing Then Me.DropDownListThemes.SelectedValue = widget.GetSetting("Theme")
            Me.NumericTextBoxRefreshInterval.Text = widget.GetSetting("RefreshInterval")
            Me.CheckBoxShowCurrentPlayers.Checked = widget.GetSetting("ShowCurrentPlayers") = "True"
            Me.CheckBoxShowCurrentMap.Checked = widget.GetSetting("ShowCurrentMap") = "True"
            Me.CheckBoxShowTopPlayers.Checked = widget.GetSetting("ShowTopPlayers") = "True"
            Me.CheckBoxShowBlogs.Checked = widget.GetSetting("ShowBlogs") = "True"
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim text As String = If(Me.DropDownListServices.Items.Count = 0, "You have no game services.", Me.DropDownListServices.SelectedItem.Text)
            Me.PanelStats.Controls.Add(New System.Web.UI.LiteralControl("<div class=""Centered"">" & Me.Server.HtmlEncode(text) & "</div>"))
        End Sub

        Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
            Dim widget As UserWidget = UserWidget.ForWidget(Me)
            widget.SetSetting("ServiceId", Me.DropDownListServices.SelectedValue)
            widget.SetSetting("Theme", Me.DropDownListThemes.SelectedValue)
            widget.SetSetting("RefreshInterval", Me.NumericTextBoxRefreshInterval.Text)
            widget.SetSetting("ShowCurrentPlayers", Me.CheckBoxShowCurrentPlayers.Checked)
            widget.SetSetting("ShowCurrentMap", Me.CheckBoxShowCurrentMap.Checked)
            widget.SetSetting("ShowTopPlayers", Me.CheckBoxShowTopPlayers.Checked)
            widget.SetSetting("ShowBlogs", Me.CheckBoxShowBlogs.Checked)
            widget.Save()
        End Sub
    End Class
End Namespace
