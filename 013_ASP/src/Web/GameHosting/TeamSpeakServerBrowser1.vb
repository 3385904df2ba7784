Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice server browser (~/Interface/GameHosting/UserControls/TeamSpeakServerBrowser.ascx,
    ''' built from its pieces TeamSpeakServerBrowser.N.ascx.*) on the browser and status pages: the
    ''' voice service of ?tsid= and ?port= (nothing is drawn when there is none), as the voice
    ''' server program has it. The tree on the left opens a view (?view=): the voice server (global:
    ''' its running virtual servers and their channels counted), the virtual server (service: status,
    ''' start, restart, stop), its settings (name, slots, private with the service; welcome message,
    ''' password, quotas and a version-2 server's type, web post and codecs with the virtual server;
    ''' saved with the tool bar), its users, tokens and bans (each a grid whose row opens it in its
    ''' editor above the grid, which without a row makes a new one), and its channels (listed). In
    ''' SingleMode (the status page) it shows the one virtual server, without the voice server's view.
    ''' </summary>
    Public Class TeamSpeakServerBrowser1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents TSBrowser As Telerik.Web.UI.RadTreeView
        Protected WithEvents PanelLeft As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPaneLeft As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitBar1 As Telerik.Web.UI.RadSplitBar
        Protected WithEvents LabelGlobalUptime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalUptimeDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalVersion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalVersionDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalTotalServices As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalTotalServicesDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalTotalChannels As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalTotalChannelsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalTotalUsersOnline As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalTotalUsersOnlineDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalPacketsSent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalPacketsSentDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBytesSent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBytesSentDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalPacketsReceived As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalPacketsReceivedDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBytesReceived As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBytesReceivedDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthInLastSec As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthInLastSecDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthOutLastSec As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthOutLastSecDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthInLastMin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthInLastMinDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthOutLastMin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalBwidthOutLastMinDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalAdminEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalAdminEmailDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalISPLinkURL As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalISPLinkURLDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalISPName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalISPNameDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalCountry As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGlobalCountryDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderGlobal As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServiceOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersOwner As Global.Web.Base.Users2
        Protected WithEvents LinkButtonApplyOwner As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TRServiceOwner As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelVirtualServerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelVirtualServerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ImageStart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image1 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelRestart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonRestart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image2 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStop As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelServiceUptime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceUptimeDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceTotalUsersOnline As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceTotalUsersOnlineDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServicePacketsSent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServicePacketsSentDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBytesSent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBytesSentDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServicePacketsReceived As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServicePacketsReceivedDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBytesReceived As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBytesReceivedDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthInLastSec As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthInLastSecDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthOutLastSec As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthOutLastSecDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthInLastMin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthInLastMinDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthOutLastMin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceBwidthOutLastMinDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServiceMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonServiceMessage As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TRServiceMessage As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderService As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServiceName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServiceName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelServiceWelcome As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServiceWelcome As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxServicePrivate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRServicePrivate As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelServicePassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServicePassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRServicePrivatePassword As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelServiceSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxServiceSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRServiceSlots As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelServiceType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServiceType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelWebPostPostUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWebPostPostUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelWebPostLinkUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWebPostLinkUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelServiceCodecs As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderCodecs As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderTS2ServiceInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelUploadQuota As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUploadQuota As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRUploadQuota As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelDownloadQuota As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDownloadQuota As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRDownloadQuota As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderTS3ServiceInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderServiceSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents GridServiceUsers As Global.Web.Base.Grid
        Protected WithEvents PlaceHolderUsers As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents GridServiceTokens As Global.Web.Base.Grid
        Protected WithEvents PlaceHolderTokens As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelPlayerKick As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonPlayerKick As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderPlayer As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelRight As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPaneRight As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents DropDownListGlobalCountry As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServerMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServerMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonServerMessage As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderGlobalTS2Info As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelFileBwidthSent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelFileBwidthSentDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelFileBwidthReceived As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelFileBwidthReceivedDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderGlobalTS3Info As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents GridServiceBans As Global.Web.Base.Grid
        Protected WithEvents PlaceHolderBans As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderChannels As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderChannel As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelPlayerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerNick As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerNickDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerDescriptionDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPlayerDescription As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelPlayerLogin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerLoginDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPlayerLogin As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelPlayerIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerIpDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPlayerIP As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelPlayerPing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerPingDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPlayerPing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelPlayerLoginTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerLoginTimeDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerIdleTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerIdleTimeDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerChannel As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerChannelDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayerMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPlayerMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonPlayerMessage As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelPlayerBan As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxPlayerBanTime As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LinkButtonPlayerBan As TCAdmin.SDK.Web.UI.LinkButton

        Private Const EditorsFolder As String = "~/Interface/GameHosting/UserControls/Grid/"

        ''' <summary>The views the tree opens: value, text, and the view's place holder.</summary>
        Private ReadOnly Property Views As List(Of Tuple(Of String, String, TCAdmin.SDK.Web.UI.PlaceHolder))
            Get
                Return New List(Of Tuple(Of String, String, TCAdmin.SDK.Web.UI.PlaceHolder)) From {
                    Tuple.Create("global", "Teamspeak Server", Me.PlaceHolderGlobal), Tuple.Create("service", "Virtual Server", Me.PlaceHolderService),
                    Tuple.Create("settings", "Settings", Me.PlaceHolderServiceSettings), Tuple.Create("users", "Users", Me.PlaceHolderUsers),
                    Tuple.Create("tokens", "Tokens", Me.PlaceHolderTokens), Tuple.Create("bans", "Bans", Me.PlaceHolderBans),
                    Tuple.Create("channels", "Channels", Me.PlaceHolderChannels)}
            End Get
        End Property

        ''' <summary>The settings view's text boxes, kept as the virtual server's settings of those names.</summary>
        Private ReadOnly Property SettingBoxes As Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox)
            Get
                Return New Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox) From {
                    {"WelcomeMessage", Me.TextBoxServiceWelcome}, {"UploadQuota", Me.TextBoxUploadQuota}, {"DownloadQuota", Me.TextBoxDownloadQuota},
                    {"WebPostPostUrl", Me.TextBoxWebPostPostUrl}, {"WebPostLinkUrl", Me.TextBoxWebPostLinkUrl}}
            End Get
        End Property

        ''' <summary>Set by the status page: only the virtual server's views.</summary>
        Public Property SingleMode As Boolean

        Private _service As TeamSpeakService
        Private _view As String

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            _service = FindService(Me.Request.QueryString("tsid") & "|" & Me.Request.QueryString("port"))
            _view = If(Me.Request.QueryString("view"), "service")
            If Not Me.Views.Exists(Function(v) v.Item1 = _view) OrElse (Me.SingleMode AndAlso _view = "global") Then _view = "service"
            For Each view As Tuple(Of String, String, TCAdmin.SDK.Web.UI.PlaceHolder) In Me.Views
                Dim node As New Telerik.Web.UI.RadTreeNode(view.Item2, view.Item1) With {.Selected = view.Item1 = _view}
                If view.Item1 = "global" AndAlso Me.SingleMode Then Continue For
                If view.Item1 = "global" OrElse view.Item1 = "service" Then
                    Me.TSBrowser.Nodes.Add(node)
                Else
                    Me.TSBrowser.Nodes(Me.TSBrowser.Nodes.Count - 1).Nodes.Add(node)
                End If
            Next
            If _service Is Nothing Then Return
            ShowItems(Me.GridServiceUsers, Me.PlaceHolderUsers, "users", "VoiceServerUser", "TeamSpeakUserEdit.ascx")
            ShowItems(Me.GridServiceTokens, Me.PlaceHolderTokens, "tokens", "VoiceServerToken", "TeamSpeakTokenEdit.ascx")
            ShowItems(Me.GridServiceBans, Me.PlaceHolderBans, "bans", "VoiceServerBan", "TeamSpeakBanEdit.ascx")
        End Sub

        ''' <summary>Lists the virtual server's items of a kind in the grid, with the kind's editor above it.</summary>
        Private Sub ShowItems(grid As Global.Web.Base.Grid, placeHolder As TCAdmin.SDK.Web.UI.PlaceHolder, view As String, className As String, editor As String)
            Dim teamSpeakId As Integer = _service.TeamSpeakId
            Dim port As Integer = _service.Port
            grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            grid.DataSourceClass = "TCAdmin.GameHosting.SDK.TeamSpeak." & className
            grid.Filter = Function(o) DirectCast(o, VoiceServerItem).TeamSpeakId = teamSpeakId AndAlso DirectCast(o, VoiceServerItem).Port = port
            grid.OnRowClickUrl = Me.Request.Path & "?tsid=$[tsid]&port=$[port]&view=" & view & "&itemid={0}"
            If view = _view Then placeHolder.Controls.AddAt(0, Me.LoadControl(EditorsFolder & editor))
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If _service Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            ' An administrator gives the service to another owner.
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Me.TRServiceOwner.Visible = current IsNot Nothing AndAlso Global.Web.Base.UserSelection.IsAdministrator(current)
            If Not Me.IsPostBack Then
                If Me.TRServiceOwner.Visible Then
                    Me.UsersOwner.SelectedValue = _service.UserId.ToString()
                    Me.UsersOwner.DataBind()
                End If
                Me.TextBoxServiceName.Text = _service.Name
                Me.NumericTextBoxServiceSlots.Value = _service.Slots
                Me.CheckBoxServicePrivate.Checked = _service.IsPrivate
                Dim server As VirtualVoiceServer = _service.VirtualServer
                If server IsNot Nothing Then
                    For Each box As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Me.SettingBoxes
                        box.Value.Text = server.Setting(box.Key)
                    Next
                    If Me.DropDownListServiceType.Items.FindByValue(server.Setting("ServerType")) IsNot Nothing Then Me.DropDownListServiceType.SelectedValue = server.Setting("ServerType")
                    Me.PlaceHolderCodecs.Flags = CLng(Val(server.Setting("Codecs")))
                End If
            End If
            If _view = "channels" Then
                Dim rows As New System.Text.StringBuilder()
                For Each channel As VoiceServerGroup In If(_service.VirtualServer Is Nothing, New VoiceServerGroup() {}, _service.VirtualServer.Channels)
                    rows.AppendFormat("<tr><td>{0}</td><td>{1}</td></tr>", channel.Id, System.Web.HttpUtility.HtmlEncode(channel.Name))
                Next
                Me.PlaceHolderChannels.Controls.Add(New System.Web.UI.LiteralControl("<table class=""rgMasterTable""><thead><tr><th class=""rgHeader"">Id</th><th class=""rgHeader"">Name</th></tr></thead><tbody>" & rows.ToString() & "</tbody></table>"))
            End If
        End Sub

        Private Sub TSBrowser_NodeClick(sender As Object, e As Telerik.Web.UI.RadTreeNodeEventArgs) Handles TSBrowser.NodeClick
            Me.Response.Redirect(String.Format("{0}?tsid={1}&port={2}&view={3}", Me.Request.Path, _service.TeamSpeakId, _service.Port, e.Node.Value), True)
        End Sub

        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
            Execute(DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton).CommandName, _service)
        End Sub

        Private Sub LinkButtonApplyOwner_Click(sender As Object, e As EventArgs) Handles LinkButtonApplyOwner.Click
            Dim id As Integer
            Dim owner As User = If(Integer.TryParse(Me.UsersOwner.SelectedValue, id), ObjectBase.GetById(Of User)(id), Nothing)
            If owner Is Nothing OrElse Not Me.TRServiceOwner.Visible Then Return
            _service.UserId = owner.Id
            _service.Save()
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _service Is Nothing OrElse e.Item.Value <> "save" Then Return
            _service.Name = Me.TextBoxServiceName.Text.Trim()
            _service.Slots = CInt(If(Me.NumericTextBoxServiceSlots.Value, 0))
            _service.IsPrivate = Me.CheckBoxServicePrivate.Checked
            _service.Save()
            Dim server As VirtualVoiceServer = _service.VirtualServer
            If server IsNot Nothing Then
                server.Slots = _service.Slots
                For Each box As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Me.SettingBoxes
                    server.Setting(box.Key) = box.Value.Text.Trim()
                Next
                server.Setting("ServerType") = Me.DropDownListServiceType.SelectedValue
                server.Setting("Codecs") = Me.PlaceHolderCodecs.Flags.ToString()
                ' An empty password box keeps the password (it is not shown again).
                If Me.TextBoxServicePassword.Text.Length > 0 Then server.Setting("Password") = Me.TextBoxServicePassword.Text
                server.Save()
            End If
            Me.TabToolBar1.ShowInformation("The changes have been saved.")
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _service Is Nothing Then Return
            For Each view As Tuple(Of String, String, TCAdmin.SDK.Web.UI.PlaceHolder) In Me.Views
                view.Item3.Visible = view.Item1 = _view
            Next
            Me.TabToolBar1.Visible = _view = "settings"
            Dim record As TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer = _service.TeamSpeakServer
            Dim version3 As Boolean = record Is Nothing OrElse record.Version = 3
            Me.PlaceHolderGlobalTS2Info.Visible = Not version3
            Me.PlaceHolderGlobalTS3Info.Visible = version3
            Me.PlaceHolderTS2ServiceInfo.Visible = Not version3
            Me.PlaceHolderTS3ServiceInfo.Visible = version3
            Me.PlaceHolderTokens.Visible = Me.PlaceHolderTokens.Visible AndAlso version3
            Me.LabelGlobalVersionDisplay.Text = If(record Is Nothing, String.Empty, record.Version.ToString())
            Dim running As List(Of VirtualVoiceServer) = ObjectBase.GetList(Of VirtualVoiceServer)().FindAll(Function(v) v.TeamSpeakId = _service.TeamSpeakId AndAlso v.Running)
            Me.LabelGlobalTotalServicesDisplay.Text = running.Count.ToString()
            Me.LabelGlobalTotalChannelsDisplay.Text = running.Sum(Function(v) v.Channels.Length).ToString()
            Me.LabelVirtualServerIdDisplay.Text = _service.Id.ToString()
            Me.LabelServiceStatusDisplay.Text = GetStatus(_service)
            Me.LabelServiceTotalUsersOnlineDisplay.Text = "0"
        End Sub
    End Class
End Namespace
