Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice server record form (~/Interface/GameHosting/UserControls/TeamSpeakServerDetails.ascx):
    ''' makes a new TeamSpeak server record, or edits or deletes the record of ?tsid=. Name, hostname,
    ''' super admin login and password are required; the default settings of its voice services and
    ''' the settings of the TeamSpeak server's own service are kept with it.
    ''' </summary>
    Public Class TeamSpeakServerDetails
        Inherits Global.Web.Base.ObjectDetails(Of TeamSpeakServer)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabTeamSpeakServer As Telerik.Web.UI.RadTab
        Protected WithEvents TabDefaultSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabServiceSettings As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripTeamSpeakServer As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelTeamSpeakServerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTeamSpeakServerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelDatacenter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListDatacenter As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelTeamspeakVersion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTeamspeakVersion As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelTeamSpeak3Reminder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TeamSpeak3Reminder As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelHostname As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHostname As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorHostName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelTelnetPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxTelnetPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelWebPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxWebPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelStartPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStartPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelSuperAdmin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSuperAdmin As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorSuperAdmin As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelSuperAdminPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSuperAdminPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorSuperAdminPassword As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelServerOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersServerOwner As Global.Web.Base.Users2
        Protected WithEvents CheckBoxResolveHostname As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnableSnapShots As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TREnableSnapShots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelMaxSnapShots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxSnapShots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRMaxSnapShots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PageViewTeamSpeakServer As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelWebPostPostUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWebPostPostUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelWebPostLinkUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWebPostLinkUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelWelcomeMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWelcomeMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCodecs As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolder1 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelTS2Settings As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelUploadQuota As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUploadQuota As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelDownloadQuota As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDownloadQuota As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelTS3WelcomeMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTS3WelcomeMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PanelTS3Settings As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewDefaultSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxTeamSpeakService As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelTeamSpeakDedicatedServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ServersTeamSpeakDedicatedServer As Global.Web.Base.ServerSelection
        Protected WithEvents LabelTeamSpeakExecutable As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTeamSpeakExecutable As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelTeamSpeakArguments As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTeamSpeakArguments As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelTeamSpeakWorkingDir As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTeamSpeakWorkingDir As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewServiceSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTeamSpeakServer As Telerik.Web.UI.RadMultiPage

        Public Sub New()
            MyBase.New("tsid", "~/Interface/GameHosting/TeamSpeakServers.aspx", "TeamSpeakServer", "The Teamspeak server has been saved.")
        End Sub

        ''' <summary>The text boxes whose values are kept as the record's other settings, by setting name.</summary>
        Private ReadOnly Property SettingBoxes As Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox)
            Get
                Return New Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox) From {
                    {"WebPostPostUrl", TextBoxWebPostPostUrl}, {"WebPostLinkUrl", TextBoxWebPostLinkUrl}, {"WelcomeMessage", TextBoxWelcomeMessage},
                    {"UploadQuota", TextBoxUploadQuota}, {"DownloadQuota", TextBoxDownloadQuota}, {"TS3WelcomeMessage", TextBoxTS3WelcomeMessage},
                    {"Executable", TextBoxTeamSpeakExecutable}, {"Arguments", TextBoxTeamSpeakArguments}, {"WorkingDirectory", TextBoxTeamSpeakWorkingDir}}
            End Get
        End Property

        Protected Overrides Sub Show(server As TeamSpeakServer)
            Me.LabelTeamSpeakServerIdDisplay.Text = If(Me.NewMode, String.Empty, server.Id.ToString())
            Me.DropDownListDatacenter.DataSource = ObjectBase.GetList(Of Datacenter)()
            Me.DropDownListDatacenter.DataBind()
            SelectValue(Me.DropDownListDatacenter, server.DatacenterId)
            SelectValue(Me.DropDownListTeamspeakVersion, server.Version)
            Me.CheckBoxEnabled.Checked = server.Enabled
            Me.TextBoxName.Text = server.Name
            Me.TextBoxHostname.Text = server.Hostname
            Me.NumericTextBoxTelnetPort.Value = server.TelnetPort
            Me.NumericTextBoxWebPort.Value = server.WebPort
            Me.NumericTextBoxStartPort.Value = server.StartPort
            Me.TextBoxSuperAdmin.Text = server.SuperAdmin
            Me.UsersServerOwner.SelectedValue = server.OwnerId.ToString()
            Me.CheckBoxResolveHostname.Checked = server.Setting("ResolveHostname") = "True"
            Me.CheckBoxEnableSnapShots.Checked = server.Setting("EnableSnapShots") = "True"
            If server.Setting("MaxSnapShots").Length > 0 Then Me.NumericTextBoxMaxSnapShots.Value = CDbl(server.Setting("MaxSnapShots"))
            Me.CheckBoxTeamSpeakService.Checked = server.Setting("IsService") = "True"
            Me.ServersTeamSpeakDedicatedServer.SelectedValue = server.Setting("ServerId")
            For Each box As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Me.SettingBoxes
                box.Value.Text = server.Setting(box.Key)
            Next
        End Sub

        Protected Overrides Sub Fill(server As TeamSpeakServer)
            server.DatacenterId = ToId(Me.DropDownListDatacenter.SelectedValue)
            server.Version = CInt(Me.DropDownListTeamspeakVersion.SelectedValue)
            server.Enabled = Me.CheckBoxEnabled.Checked
            server.Name = Me.TextBoxName.Text.Trim()
            server.Hostname = Me.TextBoxHostname.Text.Trim()
            server.TelnetPort = CInt(If(Me.NumericTextBoxTelnetPort.Value, 0))
            server.WebPort = CInt(If(Me.NumericTextBoxWebPort.Value, 0))
            server.StartPort = CInt(If(Me.NumericTextBoxStartPort.Value, 0))
            server.SuperAdmin = Me.TextBoxSuperAdmin.Text.Trim()
            server.SuperAdminPassword = Me.TextBoxSuperAdminPassword.Text
            server.OwnerId = ToId(Me.UsersServerOwner.SelectedValue)
            server.Setting("ResolveHostname") = Me.CheckBoxResolveHostname.Checked.ToString()
            server.Setting("EnableSnapShots") = Me.CheckBoxEnableSnapShots.Checked.ToString()
            server.Setting("MaxSnapShots") = CInt(If(Me.NumericTextBoxMaxSnapShots.Value, 0)).ToString()
            server.Setting("IsService") = Me.CheckBoxTeamSpeakService.Checked.ToString()
            server.Setting("ServerId") = Me.ServersTeamSpeakDedicatedServer.SelectedValue
            For Each box As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Me.SettingBoxes
                server.Setting(box.Key) = box.Value.Text.Trim()
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim version3 As Boolean = Me.DropDownListTeamspeakVersion.SelectedValue = "3"
            Me.TeamSpeak3Reminder.Visible = version3
            Me.PanelTS2Settings.Visible = Not version3
            Me.PanelTS3Settings.Visible = version3
            Me.TREnableSnapShots.Visible = version3
            Me.TRMaxSnapShots.Visible = version3
        End Sub

        Private Shared Sub SelectValue(list As System.Web.UI.WebControls.ListControl, value As Object)
            Dim found As System.Web.UI.WebControls.ListItem = list.Items.FindByValue(Convert.ToString(value))
            If found Is Nothing Then Return
            list.ClearSelection()
            found.Selected = True
        End Sub

        ''' <summary>The id a list's value names; 0 when it names none.</summary>
        Private Shared Function ToId(value As String) As Integer
            Dim id As Integer
            Integer.TryParse(value, id)
            Return id
        End Function
    End Class
End Namespace
