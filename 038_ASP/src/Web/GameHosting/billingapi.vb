Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Resources.Objects
Imports TCAdmin.SDK.Objects
Imports BillingStatus = TCAdmin.SDK.Resources.Objects.BillingStatus
Imports UserSelection = Web.Base.UserSelection
Imports UserStatus = TCAdmin.SDK.Resources.Objects.UserStatus

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the billing API (~/billingapi.aspx): a billing system's calls, as form fields
    ''' (or in the query string), answered as plain text lines name=value (Result=OK, else
    ''' Result=Error and Message= with the status 400, 403 or 404). The API settings (enabled, the
    ''' default role, and the game-hosting API settings: the servers and how one is picked, or a
    ''' reseller's packages) say what it does. The caller signs in with an administrator's or
    ''' reseller's user name and password (api_user, api_password). Commands (command=): CreateService
    ''' makes the user of the billing id client_id (user_name, user_password, user_email, first_name,
    ''' last_name, role_id) unless it exists, and a game, voice (a voice game) or TeamSpeak service
    ''' (service_type, game_id, slots, billing_id, start) for them; SuspendService, UnsuspendService and
    ''' DeleteService act on the services of the billing id billing_id.
    ''' </summary>
    Public Class billingapi
        Inherits System.Web.UI.Page

        Private _settings As SystemSettings
        Private _caller As User

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim answer As List(Of String)
            Try
                answer = Run()
                answer.Insert(0, "Result=OK")
            Catch ex As HttpException
                Me.Response.StatusCode = ex.GetHttpCode()
                answer = New List(Of String) From {"Result=Error", "Message=" & ex.Message}
            End Try
            Me.Response.ContentType = "text/plain"
            Me.Response.Write(String.Join(vbLf, answer) & vbLf)
            Me.Response.End()
        End Sub

        ''' <summary>A field of the call (form, else query string), trimmed; empty when absent.</summary>
        Private Function Param(name As String) As String
            Return If(If(Me.Request.Form(name), Me.Request.QueryString(name)), String.Empty).Trim()
        End Function

        Private Shared Function Refuse(status As Integer, message As String) As HttpException
            Return New HttpException(status, message)
        End Function

        ''' <summary>The API's checks (enabled, the caller's credentials), then the command.</summary>
        Private Function Run() As List(Of String)
            _settings = SystemSettings.GetSettings()
            If _settings("ApiEnabled") = "False" Then Throw Refuse(403, "The API is disabled.")
            _caller = TCAdmin.SDK.Objects.User.GetUserByUserName(Param("api_user"))
            If _caller Is Nothing OrElse Not _caller.CheckPassword(Param("api_password")) OrElse _caller.Status <> UserStatus.Active OrElse
                Not (UserSelection.IsAdministrator(_caller) OrElse _caller.UserType = UserType.Reseller) Then
                Throw Refuse(403, "The API user name or password is wrong.")
            End If
            Select Case Param("command").ToLowerInvariant()
                Case "createservice"
                    Return CreateService()
                Case "suspendservice"
                    Return SetBillingStatus(BillingStatus.Suspended)
                Case "unsuspendservice"
                    Return SetBillingStatus(BillingStatus.Active)
                Case "deleteservice"
                    Return DeleteService()
                Case Else
                    Throw Refuse(400, "Unknown command: " & Param("command"))
            End Select
        End Function

        ''' <summary>True when the caller manages the user: every user for an administrator, its own users for a reseller.</summary>
        Private Function Manages(user As User) As Boolean
            Return user IsNot Nothing AndAlso (UserSelection.IsAdministrator(_caller) OrElse user.IsChildOf(_caller))
        End Function

        Private Function CreateService() As List(Of String)
            Dim type As String = If(Param("service_type").Length = 0, "game", Param("service_type").ToLowerInvariant())
            If type = "teamspeak" Then Return CreateTeamSpeakService()
            If type <> "game" AndAlso type <> "voice" Then Throw Refuse(400, "Unknown service type: " & type)
            CheckPackage(If(type = "game", "Game", "Voice"))
            Dim game As Game = ObjectBase.GetById(Of Game)(ToInteger(Param("game_id")))
            If game Is Nothing OrElse game.IsVoiceServer <> (type = "voice") Then Throw Refuse(400, "Give the game_id of a " & If(type = "voice", "voice server", "game") & ".")
            Dim slots As Integer = If(Param("slots").Length = 0, game.DefaultSlots, ToInteger(Param("slots")))
            If slots <= 0 Then Throw Refuse(400, "Give the slots as a number above 0.")
            Dim services As List(Of Service) = ObjectBase.GetList(Of Service)()
            Dim server As Server = Pick(ObjectBase.GetList(Of Server)().FindAll(Function(s) s.Enabled AndAlso s.GetIps().Count > 0), ApiSettings.ServersKey, ApiSettings.ServerSelectionKey,
                Function(s) services.Where(Function(v) v.ServerId = s.Id).Sum(Function(v) v.Slots),
                Function(s) services.Where(Function(v) v.ServerId = s.Id).Select(Function(v) v.CreatedOn).DefaultIfEmpty(Date.MinValue).Max())
            Dim owner As User = GetOwner()
            Dim ip As String = server.GetIps()(0).IpAddress
            Dim port As Integer = Service.GetFreePort(game, ip)
            Dim portOffset As Integer = port - game.GamePort
            Dim created As New Service With {.UserId = owner.Id, .ServerId = server.Id, .GameId = game.Id, .GameShortName = game.ShortName,
                .Name = game.Name, .IpAddress = ip, .GamePort = port, .Slots = slots, .BillingId = Param("billing_id"),
                .QueryPort = If(game.QueryPort = 0, 0, game.QueryPort + portOffset), .RConPort = If(game.RConPort = 0, 0, game.RConPort + portOffset)}
            created.Save()
            created.CreateFiles(Nothing)
            If StartAsked() Then created.Start()
            Return New List(Of String) From {"UserId=" & owner.Id, "UserName=" & owner.UserName, "ServiceId=" & created.Id,
                "ServerId=" & server.Id, "IpAddress=" & ip, "GamePort=" & port}
        End Function

        ''' <summary>A TeamSpeak service on a voice server record of the API settings' TeamSpeak servers, on its next free port.</summary>
        Private Function CreateTeamSpeakService() As List(Of String)
            CheckPackage("TeamSpeak")
            Dim slots As Integer = ToInteger(Param("slots"))
            If slots <= 0 Then Throw Refuse(400, "Give the slots as a number above 0.")
            Dim services As List(Of TeamSpeakService) = ObjectBase.GetList(Of TeamSpeakService)()
            Dim server As TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer = Pick(ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)().FindAll(Function(s) s.Enabled), ApiSettings.TeamSpeakServersKey, ApiSettings.TeamSpeakServerSelectionKey,
                Function(s) services.Where(Function(v) v.TeamSpeakId = s.Id).Sum(Function(v) v.Slots),
                Function(s) services.Where(Function(v) v.TeamSpeakId = s.Id).Select(Function(v) v.CreatedOn).DefaultIfEmpty(Date.MinValue).Max())
            Dim owner As User = GetOwner()
            Dim created As New TeamSpeakService With {.TeamSpeakId = server.Id, .Port = TeamSpeakService.NextPort(server), .UserId = owner.Id,
                .Name = server.Name, .Slots = slots, .BillingId = Param("billing_id")}
            created.Create()
            If StartAsked() Then created.VirtualServer.Start()
            Return New List(Of String) From {"UserId=" & owner.Id, "UserName=" & owner.UserName, "TeamSpeakId=" & server.Id,
                "Port=" & created.Port, "ConnectionInfo=" & created.ConnectionInfo}
        End Function

        Private Function StartAsked() As Boolean
            Return Param("start") = "1" OrElse Param("start").ToLowerInvariant() = "true"
        End Function

        ''' <summary>A reseller's call needs the package its API settings give to services of the kind, active.</summary>
        Private Sub CheckPackage(kind As String)
            If UserSelection.IsAdministrator(_caller) Then Return
            Dim package As UserPackage = ObjectBase.GetById(Of UserPackage)(ToInteger(_settings(ApiSettings.PackageKey(kind, _caller.Id))))
            If package Is Nothing OrElse package.UserId <> _caller.Id Then Throw Refuse(403, "No package for " & kind.ToLowerInvariant() & " services is set in the API settings.")
            If package.Status <> TCAdmin.SDK.Resources.Objects.PackageStatus.Active Then Throw Refuse(403, "The package for " & kind.ToLowerInvariant() & " services is suspended.")
        End Sub

        ''' <summary>
        ''' The server for a new service among the candidates that the API settings choose (all when
        ''' none is chosen), by the settings' method: the fewest slots in use, or the longest time since
        ''' a service was made on it. No server's CPU usage is recorded here: CPU load balancing takes
        ''' the first of them.
        ''' </summary>
        Private Function Pick(Of T As ObjectBase)(candidates As List(Of T), chosenKey As String, methodKey As String, slotsInUse As Func(Of T, Integer), lastCreated As Func(Of T, Date)) As T
            Dim chosen As String() = If(_settings(chosenKey), String.Empty).Split(","c)
            Dim all As Boolean = chosen.Contains(ApiSettings.AllServers) OrElse chosen.All(Function(id) id.Length = 0)
            candidates = candidates.FindAll(Function(c) all OrElse chosen.Contains(c.Id.ToString()))
            If candidates.Count = 0 Then Throw Refuse(403, "No server is set for new services in the API settings.")
            Dim method As ServerSelectionMethod
            [Enum].TryParse(_settings(methodKey), method)
            Select Case method
                Case ServerSelectionMethod.LessSlots
                    Return candidates.OrderBy(slotsInUse).First()
                Case ServerSelectionMethod.RoundRobin
                    Return candidates.OrderBy(lastCreated).First()
                Case Else
                    Return candidates(0)
            End Select
        End Function

        ''' <summary>
        ''' The user of the billing id client_id that the caller manages, else a new one: the caller's
        ''' user (a reseller's) or the system's, with the role given or the API's default role.
        ''' </summary>
        Private Function GetOwner() As User
            Dim clientId As String = Param("client_id")
            Dim owner As User = If(clientId.Length = 0, Nothing, ObjectBase.GetList(Of User)().Find(Function(u) u.BillingId = clientId AndAlso Manages(u)))
            If owner IsNot Nothing Then Return owner
            Dim userName As String = Param("user_name")
            If userName.Length = 0 OrElse Param("user_password").Length = 0 Then Throw Refuse(400, "Give the new user's user_name and user_password.")
            If TCAdmin.SDK.Objects.User.GetUserByUserName(userName) IsNot Nothing Then Throw Refuse(400, "The user name " & userName & " is already in use.")
            Dim roleId As String = If(Param("role_id").Length = 0, _settings("ApiDefaultRoleId"), Param("role_id"))
            Dim role As Role = UserSelection.GetRolesOf(_caller).Find(Function(r) r.Id.ToString() = roleId)
            If role Is Nothing Then Throw Refuse(400, "Give a role_id, or set the API's default role.")
            owner = New User With {.UserName = userName, .UserType = UserType.User, .RoleId = role.Id, .BillingId = clientId,
                .OwnerId = If(UserSelection.IsAdministrator(_caller), 0, _caller.Id), .Email = Param("user_email"),
                .FirstName = Param("first_name"), .LastName = Param("last_name")}
            owner.SetPassword(Param("user_password"))
            owner.Save()
            Return owner
        End Function

        ''' <summary>The game and TeamSpeak services of the billing id billing_id whose users the caller manages; none is refused.</summary>
        Private Function GetBillingServices() As List(Of ObjectBase)
            Dim billingId As String = Param("billing_id")
            If billingId.Length = 0 Then Throw Refuse(400, "Give the service's billing_id.")
            Dim services As New List(Of ObjectBase)(ObjectBase.GetList(Of Service)().FindAll(Function(s) s.BillingId = billingId AndAlso Manages(ObjectBase.GetById(Of User)(s.UserId))))
            services.AddRange(ObjectBase.GetList(Of TeamSpeakService)().FindAll(Function(s) s.BillingId = billingId AndAlso Manages(ObjectBase.GetById(Of User)(s.UserId))))
            If services.Count = 0 Then Throw Refuse(404, "No service has the billing id " & billingId & ".")
            Return services
        End Function

        ''' <summary>Suspends (stops) or unsuspends the services of the billing id: their billing status, and a TeamSpeak service's suspension.</summary>
        Private Function SetBillingStatus(status As BillingStatus) As List(Of String)
            Dim services As List(Of ObjectBase) = GetBillingServices()
            For Each item As ObjectBase In services
                Dim game As Service = TryCast(item, Service)
                Dim voice As TeamSpeakService = TryCast(item, TeamSpeakService)
                If game IsNot Nothing Then
                    If status = BillingStatus.Suspended AndAlso game.Server IsNot Nothing Then game.Stop()
                    game.BillingStatus = status
                Else
                    If status = BillingStatus.Suspended AndAlso voice.VirtualServer IsNot Nothing Then voice.VirtualServer.Stop()
                    voice.Suspended = status = BillingStatus.Suspended
                    voice.BillingStatus = status.ToString()
                End If
                item.Save()
            Next
            Return New List(Of String) From {"Services=" & services.Count}
        End Function

        Private Function DeleteService() As List(Of String)
            Dim services As List(Of ObjectBase) = GetBillingServices()
            For Each item As ObjectBase In services
                If TypeOf item Is Service Then DirectCast(item, Service).Delete() Else DirectCast(item, TeamSpeakService).Delete()
            Next
            Return New List(Of String) From {"Services=" & services.Count}
        End Function

        Private Shared Function ToInteger(text As String) As Integer
            Dim value As Integer
            Integer.TryParse(text, value)
            Return value
        End Function
    End Class
End Namespace
