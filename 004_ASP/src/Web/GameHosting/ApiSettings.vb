Imports TCAdmin.SDK.Objects
Imports UserSelection = Web.Base.UserSelection

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game-hosting API settings (~/Interface/GameHosting/UserControls/ApiSettings.ascx),
    ''' a tab of the API settings control: for an administrator, how the server of a service that the
    ''' billing API creates is picked and among which servers (and the same for TeamSpeak servers);
    ''' for a reseller, which of its packages the services of each kind go under. The host's tool
    ''' bar Save keeps them in the system settings.
    ''' </summary>
    Public Class ApiSettings
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelServerSelection As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServerSelection As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelTeamspeakServerSelection As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTeamspeakServerSelection As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelTeamspeakServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxTeamspeakServers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents PanelAdminSettings As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelGameServerPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameServerPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelVoiceServerPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVoiceServerPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelTeamSpeakServerPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTeamSpeakServerPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PanelResellerSettings As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>The system settings that keep them; a server list's [All] entry.</summary>
        Public Const ServerSelectionKey As String = "GameHosting.ApiServerSelection"
        Public Const ServersKey As String = "GameHosting.ApiServers"
        Public Const TeamSpeakServerSelectionKey As String = "GameHosting.ApiTeamSpeakServerSelection"
        Public Const TeamSpeakServersKey As String = "GameHosting.ApiTeamSpeakServers"
        Public Const AllServers As String = "0"

        ''' <summary>The setting of a reseller's package for services of a kind (Game, Voice, TeamSpeak).</summary>
        Public Shared Function PackageKey(kind As String, resellerId As Integer) As String
            Return "GameHosting.Api" & kind & "Package." & resellerId
        End Function

        Private ReadOnly Property CurrentUser As User
            Get
                Return TCAdmin.SDK.Web.Session.GetCurrentUser()
            End Get
        End Property

        ''' <summary>Saved with the host's tool bar (the TabToolBar1 of a control that holds this one).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Dim container As System.Web.UI.Control = Me.NamingContainer
            Do While container IsNot Nothing
                Dim toolBar As Global.Web.Base.TabToolBar = TryCast(container.FindControl("TabToolBar1"), Global.Web.Base.TabToolBar)
                If toolBar IsNot Nothing Then
                    AddHandler toolBar.ButtonClick, AddressOf TabToolBar1_ButtonClick
                    Exit Do
                End If
                container = container.NamingContainer
            Loop
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = Me.CurrentUser
            Me.PanelAdminSettings.Visible = UserSelection.IsAdministrator(user)
            Me.PanelResellerSettings.Visible = user.UserType = UserType.Reseller
            If Me.IsPostBack Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            If Me.PanelAdminSettings.Visible Then
                LoadServers(Me.ListBoxServers, ObjectBase.GetList(Of Server)(), "[All Servers]", settings(ServersKey))
                LoadServers(Me.ListBoxTeamspeakServers, ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)(), "[All Teamspeak Servers]", settings(TeamSpeakServersKey))
                SelectSaved(Me.DropDownListServerSelection, settings(ServerSelectionKey))
                SelectSaved(Me.DropDownListTeamspeakServerSelection, settings(TeamSpeakServerSelectionKey))
            ElseIf Me.PanelResellerSettings.Visible Then
                Dim packages As List(Of UserPackage) = ObjectBase.GetList(Of UserPackage)().FindAll(Function(p) p.UserId = user.Id)
                For Each list As TCAdmin.SDK.Web.UI.DropDownList In {Me.DropDownListGameServerPackage, Me.DropDownListVoiceServerPackage, Me.DropDownListTeamSpeakServerPackage}
                    list.DataSource = packages
                    list.DataBind()
                Next
                SelectSaved(Me.DropDownListGameServerPackage, settings(PackageKey("Game", user.Id)))
                SelectSaved(Me.DropDownListVoiceServerPackage, settings(PackageKey("Voice", user.Id)))
                SelectSaved(Me.DropDownListTeamSpeakServerPackage, settings(PackageKey("TeamSpeak", user.Id)))
            End If
        End Sub

        ''' <summary>A server list: [All] first, then the servers; the saved ones (all when none) selected.</summary>
        Private Shared Sub LoadServers(list As TCAdmin.SDK.Web.UI.ListBox, servers As IEnumerable, allText As String, saved As String)
            list.DataSource = servers
            list.DataBind()
            list.Items.Insert(0, New System.Web.UI.WebControls.ListItem(allText, AllServers))
            Dim chosen As String() = If(saved, AllServers).Split(","c)
            For Each item As System.Web.UI.WebControls.ListItem In list.Items
                item.Selected = chosen.Contains(item.Value)
            Next
        End Sub

        ''' <summary>Selects a saved enum member (by name) or list value.</summary>
        Private Shared Sub SelectSaved(list As TCAdmin.SDK.Web.UI.DropDownList, saved As String)
            If String.IsNullOrEmpty(saved) Then Return
            Dim item As System.Web.UI.WebControls.ListItem = If(list.Items.FindByValue(saved), list.Items.FindByText(saved))
            If item IsNot Nothing Then list.SelectedValue = item.Value
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs)
            If e.Item.Value <> "save" Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            Dim user As User = Me.CurrentUser
            If Me.PanelAdminSettings.Visible Then
                settings(ServerSelectionKey) = Me.DropDownListServerSelection.SelectedItem.Text
                settings(ServersKey) = String.Join(",", Me.ListBoxServers.GetSelectedIndices().Select(Function(i) Me.ListBoxServers.Items(i).Value))
                settings(TeamSpeakServerSelectionKey) = Me.DropDownListTeamspeakServerSelection.SelectedItem.Text
                settings(TeamSpeakServersKey) = String.Join(",", Me.ListBoxTeamspeakServers.GetSelectedIndices().Select(Function(i) Me.ListBoxTeamspeakServers.Items(i).Value))
            ElseIf Me.PanelResellerSettings.Visible Then
                settings(PackageKey("Game", user.Id)) = Me.DropDownListGameServerPackage.SelectedValue
                settings(PackageKey("Voice", user.Id)) = Me.DropDownListVoiceServerPackage.SelectedValue
                settings(PackageKey("TeamSpeak", user.Id)) = Me.DropDownListTeamSpeakServerPackage.SelectedValue
            End If
            settings.Save()
        End Sub
    End Class
End Namespace
