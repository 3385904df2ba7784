Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the create game and voice server form (~/Interface/GameHosting/UserControls/CreateGameVoiceServer.ascx,
    ''' built from its pieces CreateGameVoiceServer.N.ascx.*) on the create game voice server page: the
    ''' owner, the game server's and the voice server's settings, and their billing. Save makes, for
    ''' the existing user chosen as owner, the TeamSpeak voice service when that is chosen (on the voice
    ''' server record chosen, on the port given or the record's next free one, with its startup and
    ''' priority, its virtual server with the quotas and codecs given), else the game service
    ''' on the server chosen; starts it when asked, then opens its home.
    ''' </summary>
    Public Class CreateGameVoiceServer1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents HyperLinkGameLicenseAgreement As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents CheckBoxGameLicenseAgreement As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRGameLicenseAgreement As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServerIps As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRGameServerIp As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxGameServerPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxGameServerAutomaticPort As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRGameServerPort As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxGameServerSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxGameServerPrivate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelGameServerStartup As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServerStartup As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRGameServerStartup As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerPriority As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServerPriority As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRGameServerPriority As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents GameServerAffinity As Global.Web.Base.ServiceAffinity
        Protected WithEvents TRGameServerAffinity As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxGameServerBranded As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRGameServerBranded As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxStartGameServerAfterCreation As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelGameServerBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxGameServerBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRGameServerBillingId As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCreateGameServerUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonGameServerDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonGameServerConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRCreateGameServerUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderCreateGameServerSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderGameServerDetails As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelCreateGameServer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewCreateGameServer As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelVoiceServerPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServerPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelVoiceServerPackageSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRVoiceServerPackage As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents RadioButtonCreateTeamSpeakServer As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonCreateOtherVoiceServer As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRVoiceTypeOptions As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerLocation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServerLocation As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRVoiceServerLocation As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelTeamSpeakVersion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTeamSpeakVersion As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRTeamSpeakVersion As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerDedicatedServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ServersVoiceServerDedicatedServer As Global.Web.Base.ServerSelection
        Protected WithEvents TeamSpeakServerDedicatedServer As Global.Web.GameHosting.TeamSpeakServer
        Protected WithEvents LabelVoiceServerLimits As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRVoiceServerDedicatedServer As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServers As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxShowHiddenVoiceServers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRVoiceServerTypes As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents HyperLinkVoiceLicenseAgreement As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents CheckBoxVoiceLicenseAgreement As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRVoiceLicenseAgreement As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServerIps As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRVoiceServerIp As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxVoiceServerPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxVoiceServerAutomaticPort As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRVoiceServerPort As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxVoiceServerSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxVoiceServerPrivate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelVoiceServerStartup As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServerStartup As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRVoiceServerStartup As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerPriority As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServerPriority As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRVoiceServerPriority As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents VoiceServerAffinity As Global.Web.Base.ServiceAffinity
        Protected WithEvents TRVoiceServerAffinity As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxVoiceServerBranded As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRVoiceServerBranded As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxStartVoiceServerAfterCreation As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRStartVoiceServer As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVoiceServerBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRVoiceServerBillingId As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCreateVoiceServerUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonVoiceServerDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonVoiceServerConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRVoiceCreateUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderCreateVoiceServerSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServiceCodecs As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderCodecs As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents TRCodecs As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerUploadQuota As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVoiceServerUploadQuota As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRUploadQuota As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVoiceServerDownloadQuota As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVoiceServerDownloadQuota As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRDownloadQuota As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderVoiceServerDetails As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelCreateVoiceServer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewCreateVoiceServer As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelScheduleCreation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonCreateNow As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonCreateTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelCreateTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeCreationTime As Global.Web.Base.DateTimePicker
        Protected WithEvents LabelScheduleDeletion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDontDelete As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonDeleteTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelDeleteTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeDeletionTime As Global.Web.Base.DateTimePicker
        Protected WithEvents RadTabStripCreateGameServer As Telerik.Web.UI.RadTabStrip
        Protected WithEvents parser As System.Web.UI.IParserAccessor
        Protected WithEvents RadioButtonExistingUser As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonNewUser As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRUserOptions As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelServiceOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersOwner As Global.Web.Base.Users2
        Protected WithEvents TRServiceOwner As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
        Protected WithEvents PanelServiceOwner As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewServiceOwner As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelGameServerPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServerPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelGameServerPackageSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRGameServerPackage As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerDedicatedServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ServersGameServerDedicatedServer As Global.Web.Base.ServerSelection
        Protected WithEvents LabelGameServerLimits As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRGameServerDedicatedServer As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServerLocation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServerLocation As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRGameServerLocation As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServers As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxShowHiddenGameServers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabServiceOwner As Telerik.Web.UI.RadTab
        Protected WithEvents TabCreateGameServer As Telerik.Web.UI.RadTab
        Protected WithEvents TabCreateVoiceServer As Telerik.Web.UI.RadTab
        Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents CheckBoxDeleteOwner As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRDeleteOwner As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelAdvanced As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCreateGameServer As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The game of the game server list, or Nothing.</summary>
        Private ReadOnly Property SelectedGame As Game
            Get
                Return ObjectBase.GetById(Of Game)(ToId(Me.DropDownListGameServers.SelectedValue))
            End Get
        End Property

        Private ReadOnly Property SelectedServer As Server
            Get
                Return ObjectBase.GetById(Of Server)(ToId(Me.ServersGameServerDedicatedServer.SelectedValue))
            End Get
        End Property

        ''' <summary>
        ''' A game service is created on the server chosen: the games offered for creation (the game of
        ''' ?gameid= chosen), the server's IPs, the port (the game's first free one on that IP when
        ''' automatic) and the game's slots; the configuration editor shows the forms of the game's config files.
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TRGameServerDedicatedServer.Visible = True
            If Not Me.IsPostBack Then
                Me.ServersGameServerDedicatedServer.DataBind()
                Me.DropDownListGameServers.DataSource = ObjectBase.GetList(Of Game)().FindAll(Function(g) g.ShowInCreateList AndAlso Not g.IsVoiceServer)
                Me.DropDownListGameServers.DataBind()
                Dim gameId As String = Me.Request.QueryString("gameid")
                If Me.DropDownListGameServers.Items.FindByValue(If(gameId, String.Empty)) IsNot Nothing Then Me.DropDownListGameServers.SelectedValue = gameId
            End If
            Dim server As Server = Me.SelectedServer
            Dim game As Game = Me.SelectedGame
            Me.PlaceHolderGameServerDetails.Visible = server IsNot Nothing
            If server Is Nothing OrElse game Is Nothing Then Return
            Me.TRGameServerIp.Visible = True
            Me.TRGameServerPort.Visible = True
            Dim shown As String = server.Id & "/" & game.Id
            If CStr(Me.ViewState("Shown")) <> shown Then
                Me.ViewState("Shown") = shown
                Me.DropDownListGameServerIps.DataSource = server.GetIps()
                Me.DropDownListGameServerIps.DataBind()
                Me.NumericTextBoxGameServerSlots.Value = game.DefaultSlots
            End If
            Me.NumericTextBoxGameServerPort.Enabled = Not Me.CheckBoxGameServerAutomaticPort.Checked
            If Me.CheckBoxGameServerAutomaticPort.Checked Then Me.NumericTextBoxGameServerPort.Value = Service.GetFreePort(game, Me.DropDownListGameServerIps.SelectedValue)
            Dim forms As List(Of KeyValuePair(Of Integer, String)) = Service.GetConfigEditorForms(game.Id)
            Me.RadioButtonGameServerDefaultValues.Enabled = forms.Count > 0
            Me.RadioButtonGameServerConfigEditor.Enabled = forms.Count > 0
            If Me.RadioButtonGameServerConfigEditor.Checked Then Global.Web.Base.FormViewer.AddForms(Me.PlaceHolderCreateGameServerSettings, forms)
        End Sub

        ''' <summary>Creates the game service for the owner on the server: its folder with its config files (from their forms' values with the configuration editor); it is started when asked, and its home opens.</summary>
        Private Sub CreateGameService()
            Dim owner As User = ObjectBase.GetById(Of User)(ToId(Me.UsersOwner.SelectedValue))
            Dim server As Server = Me.SelectedServer
            Dim game As Game = Me.SelectedGame
            Dim message As String = Nothing
            If owner Is Nothing Then
                message = "Select the owner of the service."
            ElseIf server Is Nothing Then
                message = "Select the server of the game server."
            ElseIf game Is Nothing Then
                message = "Select a game server."
            ElseIf String.IsNullOrEmpty(Me.DropDownListGameServerIps.SelectedValue) Then
                message = "The server has no IP address."
            ElseIf Not Me.NumericTextBoxGameServerPort.Value.HasValue Then
                message = "Enter the game server's port."
            ElseIf Not Me.NumericTextBoxGameServerSlots.Value.HasValue Then
                message = "Enter the game server's slots."
            End If
            Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
            If message Is Nothing Then message = Global.Web.Base.FormViewer.GetFormsValues(Me.PlaceHolderCreateGameServerSettings, values)
            If message IsNot Nothing Then
                Me.TabToolBar1.ShowError(message)
                Return
            End If
            Dim portOffset As Integer = CInt(Me.NumericTextBoxGameServerPort.Value.Value) - game.GamePort
            Dim service As New Service With {.UserId = owner.Id, .ServerId = server.Id, .GameId = game.Id, .GameShortName = game.ShortName,
                .Name = game.Name, .IpAddress = Me.DropDownListGameServerIps.SelectedValue, .GamePort = game.GamePort + portOffset,
                .QueryPort = If(game.QueryPort = 0, 0, game.QueryPort + portOffset), .RConPort = If(game.RConPort = 0, 0, game.RConPort + portOffset),
                .Slots = CInt(Me.NumericTextBoxGameServerSlots.Value.Value), .Private = Me.CheckBoxGameServerPrivate.Checked,
                .Branded = Me.CheckBoxGameServerBranded.Checked}
            service.Save()
            service.CreateFiles(values)
            If Me.CheckBoxStartGameServerAfterCreation.Checked Then service.Start()
            Me.Response.Redirect("~/Interface/GameHosting/ServiceHome.aspx?serviceid=" & service.Id)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' A TeamSpeak voice server is made on a voice server record, at the record's address.
            Dim teamSpeak As Boolean = Me.RadioButtonCreateTeamSpeakServer.Checked
            Me.TRVoiceServerDedicatedServer.Visible = teamSpeak
            Me.TeamSpeakServerDedicatedServer.Visible = teamSpeak
            Me.ServersVoiceServerDedicatedServer.Visible = Not teamSpeak
            Me.TRVoiceServerIp.Visible = Not teamSpeak
            ' The voice server's settings show once its Teamspeak server is chosen.
            Dim server As TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer = ObjectBase.GetById(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)(ToId(Me.TeamSpeakServerDedicatedServer.SelectedValue))
            Me.PlaceHolderVoiceServerDetails.Visible = teamSpeak AndAlso server IsNot Nothing
            Me.TRVoiceServerTypes.Visible = Not teamSpeak
            Me.TRCodecs.Visible = server IsNot Nothing AndAlso server.Version = 2
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            If Not Me.RadioButtonCreateTeamSpeakServer.Checked Then
                CreateGameService()
                Return
            End If
            Dim owner As User = ObjectBase.GetById(Of User)(ToId(Me.UsersOwner.SelectedValue))
            If owner Is Nothing Then
                Me.TabToolBar1.ShowError("Select the owner of the voice server.")
                Return
            End If
            Dim server As TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer = ObjectBase.GetById(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)(ToId(Me.TeamSpeakServerDedicatedServer.SelectedValue))
            If server Is Nothing Then
                Me.TabToolBar1.ShowError("Select the Teamspeak server.")
                Return
            End If
            Dim port As Integer = If(Me.CheckBoxVoiceServerAutomaticPort.Checked, TeamSpeakService.NextPort(server), CInt(If(Me.NumericTextBoxVoiceServerPort.Value, 0)))
            If port <= 0 OrElse TeamSpeakService.Find(server.Id, port) IsNot Nothing Then
                Me.TabToolBar1.ShowError(String.Format("The port {0} is not free on the Teamspeak server.", port))
                Return
            End If
            Dim service As New TeamSpeakService With {.TeamSpeakId = server.Id, .Port = port, .UserId = owner.Id, .Name = server.Name,
                .Slots = CInt(If(Me.NumericTextBoxVoiceServerSlots.Value, 0)), .IsPrivate = Me.CheckBoxVoiceServerPrivate.Checked,
                .BillingId = Me.TextBoxVoiceServerBillingId.Text.Trim(), .Startup = CType(CInt(Me.DropDownListVoiceServerStartup.SelectedValue), TCAdmin.SDK.Resources.Objects.ServiceStartup),
                .Priority = CType(CInt(Me.DropDownListVoiceServerPriority.SelectedValue), TCAdmin.SDK.Resources.Objects.ProcessPriorityClass)}
            service.Create()
            ' The quotas given (else the record's defaults) and a version-2 server's codecs are its virtual server's.
            Dim virtualServer As TCAdmin.GameHosting.SDK.TeamSpeak.VirtualVoiceServer = service.VirtualServer
            For Each quota As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In New Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox) From {{"UploadQuota", Me.TextBoxVoiceServerUploadQuota}, {"DownloadQuota", Me.TextBoxVoiceServerDownloadQuota}}
                If quota.Value.Text.Trim().Length > 0 Then virtualServer.Setting(quota.Key) = quota.Value.Text.Trim()
            Next
            If server.Version = 2 Then virtualServer.Setting("Codecs") = Me.PlaceHolderCodecs.Flags.ToString()
            virtualServer.Save()
            If Me.CheckBoxStartVoiceServerAfterCreation.Checked Then service.VirtualServer.Start()
            Me.Response.Redirect(String.Format("~/Interface/GameHosting/TeamSpeakServiceHome.aspx?tsid={0}&port={1}", server.Id, port), True)
        End Sub

        ''' <summary>The id a list's value names; 0 when it names none.</summary>
        Private Shared Function ToId(value As String) As Integer
            Dim id As Integer
            Integer.TryParse(value, id)
            Return id
        End Function
    End Class
End Namespace
