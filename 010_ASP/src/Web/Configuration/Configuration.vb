Imports System.IO
Imports TCAdmin.SDK.Web.UI

Namespace Web.Configuration
    ''' <summary>
    ''' Code-behind of the configuration wizard's control (~/Interface/Configuration/UserControls/Configuration.ascx):
    ''' Back and Next go through its steps: what this server is; for the master server its licence,
    ''' which the licence server must activate; for a remote server the master's configuration file,
    ''' whose database settings it takes; the database (SQLite file or MySQL server, whose connection
    ''' is tried); the server's IPs and ports; the overrides; and the end, where Finish writes the
    ''' monitor's configuration file (MonitorConfigFile) and restarts the monitor if asked. The
    ''' wizard opens on the configuration saved last.
    ''' </summary>
    Public Class Configuration
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Logo As Image
        Protected WithEvents LabelTCAdminVersion As Label
        Protected WithEvents LabelHeader As Label
        Protected WithEvents Message1 As Message
        Protected WithEvents RadioButtonMasterServer As RadioButton
        Protected WithEvents RadioButtonRemoteServer As RadioButton
        Protected WithEvents PanelIntro As Panel
        Protected WithEvents LabelLicenseKey As Label
        Protected WithEvents TextBoxLicenseKey As MaskedTextBox
        Protected WithEvents LabelLicenseName As Label
        Protected WithEvents TextBoxLicenseName As TextBox
        Protected WithEvents LabelLicenseCompany As Label
        Protected WithEvents TextBoxLicenseCompany As TextBox
        Protected WithEvents PanelMasterLicInfo As Panel
        Protected WithEvents LabelDBMS As Label
        Protected WithEvents DropDownListDBMS As DropDownList
        Protected WithEvents LabelDatabaseServer As Label
        Protected WithEvents TextBoxDatabaseServer As TextBox
        Protected WithEvents LabelDatabaseServerUser As Label
        Protected WithEvents TextBoxDatabaseServerUser As TextBox
        Protected WithEvents LabelDatabaseServerPassword As Label
        Protected WithEvents TextBoxDatabaseServerPassword As TextBox
        Protected WithEvents LabelDatabaseName As Label
        Protected WithEvents TextBoxDatabaseName As TextBox
        Protected WithEvents LabelDatabaseServerAdditionalParameters As Label
        Protected WithEvents TextBoxDatabaseServerAdditionalParameters As TextBox
        Protected WithEvents PlaceHolderDatabaseServer As PlaceHolder
        Protected WithEvents LabelDatabaseFile As Label
        Protected WithEvents TextBoxDatabaseFile As TextBox
        Protected WithEvents LabelDatabaseFileAdditionalParameters As Label
        Protected WithEvents TextBoxDatabaseFileAdditionalParameters As TextBox
        Protected WithEvents PlaceHolderDatabaseFile As PlaceHolder
        Protected WithEvents PanelDBConnection As Panel
        Protected WithEvents LabelMonitorIp As Label
        Protected WithEvents DropDownListPrimaryIp As DropDownList
        Protected WithEvents LabelFirewallIp As Label
        Protected WithEvents TextBoxFirewallIp As TextBox
        Protected WithEvents LabelStandardPort As Label
        Protected WithEvents NumericTextBoxStandardPort As NumericTextBox
        Protected WithEvents LabelSecurePort As Label
        Protected WithEvents NumericTextBoxSecurePort As NumericTextBox
        Protected WithEvents CheckBoxWindowsFirewallSupport As CheckBox
        Protected WithEvents TRWindowsFirewall As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxuPnPRouterSupport As CheckBox
        Protected WithEvents CheckBoxCustomCertificate As CheckBox
        Protected WithEvents TRUseCustomCert As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCustomCertificate As Label
        Protected WithEvents DropDownListCertificates As DropDownList
        Protected WithEvents TRCustomCert As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelServerDetails As Panel
        Protected WithEvents RadioButtonRestartMonitor As RadioButton
        Protected WithEvents RadioButtonDontRestartMonitor As RadioButton
        Protected WithEvents PanelFinish As Panel
        Protected WithEvents LabelConfigFileInstructions As Label
        Protected WithEvents LabelConfigFile As Label
        Protected WithEvents FileUploadConfigFile As System.Web.UI.WebControls.FileUpload
        Protected WithEvents PanelRemoteConfig As Panel
        Protected WithEvents LabelRestrictedFiles As Label
        Protected WithEvents TextBoxRestrictedFiles As TextBox
        Protected WithEvents CheckBoxPreventServiceChanges As CheckBox
        Protected WithEvents CheckBoxDisableManualServices As CheckBox
        Protected WithEvents CheckBoxDisableCustomFtpDirectories As CheckBox
        Protected WithEvents CheckBoxRestrictServiceExecutables As CheckBox
        Protected WithEvents CheckBoxRestrictLinuxExecutables As CheckBox
        Protected WithEvents TRRestrictLinuxExecutables As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxDisableScripting As CheckBox
        Protected WithEvents CheckBoxDisableUnsafeTasks As CheckBox
        Protected WithEvents CheckBoxDisableExternalDownloads As CheckBox
        Protected WithEvents PanelOverrides As Panel
        Protected WithEvents MasterPanel As Panel
        Protected WithEvents ButtonBack As Button
        Protected WithEvents ButtonNext As Button
        Protected WithEvents ButtonFinish As Button
        Protected WithEvents PanelButtons As Panel
        Protected WithEvents PanelConfiguration As Panel

        ''' <summary>The monitor's configuration file, which Finish writes: Monitor.config in the data folder.</summary>
        Public Shared ReadOnly Property MonitorConfigFile As String
            Get
                Return Path.Combine(TCAdmin.SDK.Utility.GetDataFolder(), "Monitor.config")
            End Get
        End Property

        Private Shared ReadOnly IsWindows As Boolean = Environment.OSVersion.Platform = PlatformID.Win32NT

        ''' <summary>The database values that a remote server takes from the master's configuration file.</summary>
        Private Shared ReadOnly DatabaseKeys As String() = {"DBMS", "DatabaseServer", "DatabaseUser", "DatabasePassword", "DatabaseName", "DatabaseAdditionalParameters", "DatabaseFile", "DatabaseFileAdditionalParameters"}

        ''' <summary>The step shown: its index in Steps.</summary>
        Private Property StepIndex As Integer
            Get
                Return CInt(If(Me.ViewState("StepIndex"), 0))
            End Get
            Set(value As Integer)
                Me.ViewState("StepIndex") = value
            End Set
        End Property

        ''' <summary>
        ''' The MySQL password: a password box does not show it again, so it is kept here once typed or
        ''' taken from an uploaded file; else it is the saved one, which never leaves the server.
        ''' </summary>
        Private Property DatabasePassword As String
            Get
                If Me.ViewState("DatabasePassword") IsNot Nothing OrElse Not File.Exists(MonitorConfigFile) Then Return CStr(Me.ViewState("DatabasePassword"))
                Dim saved As New TCAdmin.SDK.Database.XmlField()
                saved.LoadFromFile(MonitorConfigFile)
                Return CStr(saved("DatabasePassword"))
            End Get
            Set(value As String)
                Me.ViewState("DatabasePassword") = value
            End Set
        End Property

        ''' <summary>The steps, in order: the master server's licence or the remote server's configuration file after the first.</summary>
        Private ReadOnly Property Steps As Panel()
            Get
                Return {Me.PanelIntro, If(Me.RadioButtonRemoteServer.Checked, Me.PanelRemoteConfig, Me.PanelMasterLicInfo), Me.PanelDBConnection, Me.PanelServerDetails, Me.PanelOverrides, Me.PanelFinish}
            End Get
        End Property

        ''' <summary>The text boxes kept in the configuration file, by name.</summary>
        Private Function TextValues() As Dictionary(Of String, System.Web.UI.WebControls.TextBox)
            Return New Dictionary(Of String, System.Web.UI.WebControls.TextBox) From {
                {"DatabaseServer", Me.TextBoxDatabaseServer}, {"DatabaseUser", Me.TextBoxDatabaseServerUser}, {"DatabaseName", Me.TextBoxDatabaseName},
                {"DatabaseAdditionalParameters", Me.TextBoxDatabaseServerAdditionalParameters}, {"DatabaseFile", Me.TextBoxDatabaseFile},
                {"DatabaseFileAdditionalParameters", Me.TextBoxDatabaseFileAdditionalParameters}, {"FirewallIp", Me.TextBoxFirewallIp},
                {"StandardPort", Me.NumericTextBoxStandardPort}, {"SecurePort", Me.NumericTextBoxSecurePort}, {"RestrictedFiles", Me.TextBoxRestrictedFiles}}
        End Function

        ''' <summary>The check boxes kept in the configuration file, by name.</summary>
        Private Function CheckValues() As Dictionary(Of String, System.Web.UI.WebControls.CheckBox)
            Return New Dictionary(Of String, System.Web.UI.WebControls.CheckBox) From {
                {"WindowsFirewallSupport", Me.CheckBoxWindowsFirewallSupport}, {"uPnPRouterSupport", Me.CheckBoxuPnPRouterSupport},
                {"CustomCertificate", Me.CheckBoxCustomCertificate}, {"PreventServiceChanges", Me.CheckBoxPreventServiceChanges},
                {"DisableManualServices", Me.CheckBoxDisableManualServices}, {"DisableCustomFtpDirectories", Me.CheckBoxDisableCustomFtpDirectories},
                {"RestrictServiceExecutables", Me.CheckBoxRestrictServiceExecutables}, {"RestrictLinuxExecutables", Me.CheckBoxRestrictLinuxExecutables},
                {"DisableScripting", Me.CheckBoxDisableScripting}, {"DisableUnsafeTasks", Me.CheckBoxDisableUnsafeTasks},
                {"DisableExternalDownloads", Me.CheckBoxDisableExternalDownloads}}
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.IsPostBack Then Return
            Me.LabelTCAdminVersion.Text = "Version " & Reflection.Assembly.Load("Web.Base").GetName().Version.ToString()
            Me.LabelConfigFileInstructions.Text = "Upload the monitor's configuration file of the master server (Monitor.config in its data folder) to use its database, " &
                "or leave it empty and enter the database in the next step."
            ' This machine's IPv4 addresses.
            For Each address As Net.IPAddress In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().SelectMany(Function(n) n.GetIPProperties().UnicastAddresses).Select(Function(a) a.Address).Distinct()
                If address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then Me.DropDownListPrimaryIp.Items.Add(address.ToString())
            Next
            ' The certificates of the machine's store that have their private key.
            Using store As New Security.Cryptography.X509Certificates.X509Store(Security.Cryptography.X509Certificates.StoreName.My, Security.Cryptography.X509Certificates.StoreLocation.LocalMachine)
                store.Open(Security.Cryptography.X509Certificates.OpenFlags.ReadOnly)
                For Each certificate As Security.Cryptography.X509Certificates.X509Certificate2 In store.Certificates
                    If certificate.HasPrivateKey Then Me.DropDownListCertificates.Items.Add(New System.Web.UI.WebControls.ListItem(certificate.Subject, certificate.Thumbprint))
                Next
            End Using
            If File.Exists(MonitorConfigFile) Then LoadConfiguration(MonitorConfigFile, Nothing)
        End Sub

        ''' <summary>Fills the form from a configuration file: all its values, or only those named.</summary>
        Private Sub LoadConfiguration(file As String, only As String())
            Dim values As New TCAdmin.SDK.Database.XmlField()
            values.LoadFromFile(file)
            Dim wanted As Func(Of String, Boolean) = Function(key) values(key) IsNot Nothing AndAlso (only Is Nothing OrElse only.Contains(key))
            For Each entry As KeyValuePair(Of String, System.Web.UI.WebControls.TextBox) In TextValues()
                If wanted(entry.Key) Then entry.Value.Text = CStr(values(entry.Key))
            Next
            For Each entry As KeyValuePair(Of String, System.Web.UI.WebControls.CheckBox) In CheckValues()
                If wanted(entry.Key) Then entry.Value.Checked = CBool(values(entry.Key))
            Next
            ' An uploaded file's password is kept for the form; the saved one stays on the server (DatabasePassword reads it).
            If wanted("DatabasePassword") AndAlso only IsNot Nothing Then Me.DatabasePassword = CStr(values("DatabasePassword"))
            If wanted("DBMS") AndAlso Me.DropDownListDBMS.Items.FindByValue(CStr(values("DBMS"))) IsNot Nothing Then Me.DropDownListDBMS.SelectedValue = CStr(values("DBMS"))
            If wanted("ServerType") Then
                Me.RadioButtonRemoteServer.Checked = CStr(values("ServerType")) = "Remote"
                Me.RadioButtonMasterServer.Checked = Not Me.RadioButtonRemoteServer.Checked
            End If
            If wanted("PrimaryIp") AndAlso Me.DropDownListPrimaryIp.Items.FindByValue(CStr(values("PrimaryIp"))) IsNot Nothing Then Me.DropDownListPrimaryIp.SelectedValue = CStr(values("PrimaryIp"))
            If wanted("Certificate") AndAlso Me.DropDownListCertificates.Items.FindByValue(CStr(values("Certificate"))) IsNot Nothing Then Me.DropDownListCertificates.SelectedValue = CStr(values("Certificate"))
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim steps As Panel() = Me.Steps
            For Each panel As Panel In {Me.PanelIntro, Me.PanelMasterLicInfo, Me.PanelRemoteConfig, Me.PanelDBConnection, Me.PanelServerDetails, Me.PanelOverrides, Me.PanelFinish}
                panel.Visible = panel Is steps(Me.StepIndex)
            Next
            Me.ButtonBack.Visible = Me.StepIndex > 0
            Me.ButtonNext.Visible = Me.StepIndex < steps.Length - 1
            Me.ButtonFinish.Visible = Not Me.ButtonNext.Visible
            Me.LabelHeader.Text = Header(steps(Me.StepIndex))
            Me.PlaceHolderDatabaseServer.Visible = Me.DropDownListDBMS.SelectedValue = "MySql"
            Me.PlaceHolderDatabaseFile.Visible = Not Me.PlaceHolderDatabaseServer.Visible
            Me.TRWindowsFirewall.Visible = IsWindows
            Me.TRRestrictLinuxExecutables.Visible = Not IsWindows
            Me.TRUseCustomCert.Visible = Me.DropDownListCertificates.Items.Count > 0
            Me.TRCustomCert.Visible = Me.TRUseCustomCert.Visible AndAlso Me.CheckBoxCustomCertificate.Checked
        End Sub

        Private Function Header(stepPanel As Panel) As String
            If stepPanel Is Me.PanelIntro Then Return "<b>Welcome to the configuration utility.</b><br />It configures this server's monitor. Is this server the master server or a remote server?"
            If stepPanel Is Me.PanelMasterLicInfo Then Return "<b>License</b><br />Enter the license key of the master server, and the name and company it was issued to."
            If stepPanel Is Me.PanelRemoteConfig Then Return "<b>Remote server</b><br />A remote server uses the master server's database."
            If stepPanel Is Me.PanelDBConnection Then Return "<b>Database</b><br />Select the database of the panel."
            If stepPanel Is Me.PanelServerDetails Then Return "<b>IPs and ports</b><br />Enter the IP and the ports of this server's monitor."
            If stepPanel Is Me.PanelOverrides Then Return "<b>Overrides</b><br />Restrict what may be done on this server."
            Return "<b>Finish</b><br />Select Finish to save the configuration."
        End Function

        Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
            If Me.StepIndex > 0 Then Me.StepIndex -= 1
        End Sub

        Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
            Dim message As String = ValidateStep(Me.Steps(Me.StepIndex))
            If message IsNot Nothing Then
                Me.Message1.ShowError(message)
                Return
            End If
            Me.StepIndex += 1
        End Sub

        ''' <summary>Checks the step's fields and does its work (activation, upload, connection): Nothing when it may go on, else why not.</summary>
        Private Function ValidateStep(stepPanel As Panel) As String
            If stepPanel Is Me.PanelMasterLicInfo Then
                If Me.TextBoxLicenseKey.Text.Trim().Length = 0 Then Return "Enter the license key."
                If Me.TextBoxLicenseName.Text.Trim().Length = 0 Then Return "Enter the name."
                Return TCAdmin.SDK.Licensing.License.Activate(Me.TextBoxLicenseKey.Text.Trim(), Me.TextBoxLicenseName.Text.Trim(), Me.TextBoxLicenseCompany.Text.Trim())
            ElseIf stepPanel Is Me.PanelRemoteConfig AndAlso Me.FileUploadConfigFile.HasFile Then
                Dim upload As String = Path.GetTempFileName()
                Try
                    Me.FileUploadConfigFile.SaveAs(upload)
                    LoadConfiguration(upload, DatabaseKeys)
                Catch ex As Xml.XmlException
                    Return "The config file is not valid: " & ex.Message
                Finally
                    File.Delete(upload)
                End Try
            ElseIf stepPanel Is Me.PanelDBConnection AndAlso Me.DropDownListDBMS.SelectedValue = "MySql" Then
                If Me.TextBoxDatabaseServerPassword.Text.Length > 0 Then Me.DatabasePassword = Me.TextBoxDatabaseServerPassword.Text
                If Me.TextBoxDatabaseServer.Text.Trim().Length = 0 Then Return "Enter the database server."
                If Me.TextBoxDatabaseServerUser.Text.Trim().Length = 0 Then Return "Enter the database user."
                If Me.TextBoxDatabaseName.Text.Trim().Length = 0 Then Return "Enter the database."
                Try
                    TCAdmin.SDK.Database.MySqlDatabase.Open(Me.TextBoxDatabaseServer.Text.Trim(), Me.TextBoxDatabaseServerUser.Text.Trim(), Me.DatabasePassword, Me.TextBoxDatabaseName.Text.Trim()).Dispose()
                Catch ex As Data.Common.DbException
                    Return "Could not connect to the database: " & ex.Message
                End Try
            ElseIf stepPanel Is Me.PanelDBConnection Then
                If Me.TextBoxDatabaseFile.Text.Trim().Length = 0 Then Return "Enter the database file."
            ElseIf stepPanel Is Me.PanelServerDetails Then
                If Not Me.NumericTextBoxStandardPort.Value.HasValue Then Return "Enter the standard port."
                If Not Me.NumericTextBoxSecurePort.Value.HasValue Then Return "Enter the secure port."
            End If
            Return Nothing
        End Function

        ''' <summary>Writes the monitor's configuration file, then restarts the monitor when asked.</summary>
        Private Sub ButtonFinish_Click(sender As Object, e As EventArgs) Handles ButtonFinish.Click
            Dim values As New TCAdmin.SDK.Database.XmlField()
            values.SetValue("ServerType", If(Me.RadioButtonRemoteServer.Checked, "Remote", "Master"))
            values.SetValue("DBMS", Me.DropDownListDBMS.SelectedValue)
            values.SetValue("DatabasePassword", Me.DatabasePassword)
            For Each entry As KeyValuePair(Of String, System.Web.UI.WebControls.TextBox) In TextValues()
                values.SetValue(entry.Key, entry.Value.Text.Trim())
            Next
            For Each entry As KeyValuePair(Of String, System.Web.UI.WebControls.CheckBox) In CheckValues()
                values.SetValue(entry.Key, entry.Value.Checked)
            Next
            values.SetValue("PrimaryIp", Me.DropDownListPrimaryIp.SelectedValue)
            values.SetValue("Certificate", If(Me.CheckBoxCustomCertificate.Checked, Me.DropDownListCertificates.SelectedValue, Nothing))
            values.SaveToFile(MonitorConfigFile)
            If Me.RadioButtonRestartMonitor.Checked Then Me.Response.Redirect("~/Interface/Configuration/RestartMonitor.aspx", True)
            Me.Message1.ShowInformation("The configuration has been saved. It takes effect when the monitor is restarted.")
        End Sub
    End Class
End Namespace
