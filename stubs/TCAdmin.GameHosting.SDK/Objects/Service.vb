' Stand-in for the SDK's game service object (TCAdmin.GameHosting.SDK.Objects.Service): a game
' server of a user, kept in the object store, with its game and server, the game's short name, the
' address players connect to and the settings of its pages (name, slots, command line). The game
' server itself can't be had here: the monitor stand-in of its server (TCAdmin.SDK.ServerMonitor)
' keeps the service's folder (its config files, its console log) and runs the service's executable
' (its game's in that folder, unless its settings give another) when it is there.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class Service
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public ReadOnly Property UniqueServiceId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public ReadOnly Property ServiceId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        ''' <summary>A suspended service is not started.</summary>
        Public Property Suspended As Boolean
            Get
                Return GetValue("Suspended") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("Suspended", value)
            End Set
        End Property

        Public Property Startup As TCAdmin.SDK.Resources.Objects.ServiceStartup
            Get
                Return CType([Enum].Parse(GetType(TCAdmin.SDK.Resources.Objects.ServiceStartup), If(GetValue("Startup"), "Automatic")), TCAdmin.SDK.Resources.Objects.ServiceStartup)
            End Get
            Set(value As TCAdmin.SDK.Resources.Objects.ServiceStartup)
                SetValue("Startup", value.ToString())
            End Set
        End Property

        Public Property Priority As TCAdmin.SDK.Resources.Objects.ProcessPriorityClass
            Get
                Return CType([Enum].Parse(GetType(TCAdmin.SDK.Resources.Objects.ProcessPriorityClass), If(GetValue("Priority"), "Normal")), TCAdmin.SDK.Resources.Objects.ProcessPriorityClass)
            End Get
            Set(value As TCAdmin.SDK.Resources.Objects.ProcessPriorityClass)
                SetValue("Priority", value.ToString())
            End Set
        End Property

        ''' <summary>The processor cores the service runs on, e.g. "0,2" (empty: all).</summary>
        Public Property Affinity As String
            Get
                Return GetValue("Affinity")
            End Get
            Set(value As String)
                SetValue("Affinity", value)
            End Set
        End Property

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property GameShortName As String
            Get
                Return GetValue("GameShortName")
            End Get
            Set(value As String)
                SetValue("GameShortName", value)
            End Set
        End Property

        Public Property IpAddress As String
            Get
                Return GetValue("IpAddress")
            End Get
            Set(value As String)
                SetValue("IpAddress", value)
            End Set
        End Property

        Public Property GamePort As Integer
            Get
                Return CInt(If(GetValue("GamePort"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GamePort", value)
            End Set
        End Property

        Public Property GameId As Integer
            Get
                Return CInt(If(GetValue("GameId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GameId", value)
            End Set
        End Property

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property QueryPort As Integer
            Get
                Return CInt(If(GetValue("QueryPort"), "0"))
            End Get
            Set(value As Integer)
                SetValue("QueryPort", value)
            End Set
        End Property

        Public Property RConPort As Integer
            Get
                Return CInt(If(GetValue("RConPort"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RConPort", value)
            End Set
        End Property

        Public Property Slots As Integer
            Get
                Return CInt(If(GetValue("Slots"), "0"))
            End Get
            Set(value As Integer)
                SetValue("Slots", value)
            End Set
        End Property

        Public Property [Private] As Boolean
            Get
                Return GetValue("Private") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("Private", value)
            End Set
        End Property

        Public Property Branded As Boolean
            Get
                Return GetValue("Branded") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("Branded", value)
            End Set
        End Property

        ''' <summary>The service's id in the billing software.</summary>
        Public Property BillingId As String
            Get
                Return GetValue("BillingId")
            End Get
            Set(value As String)
                SetValue("BillingId", value)
            End Set
        End Property

        ''' <summary>The service's status in the billing software.</summary>
        Public Property BillingStatus As TCAdmin.SDK.Resources.Objects.BillingStatus
            Get
                Return CType([Enum].Parse(GetType(TCAdmin.SDK.Resources.Objects.BillingStatus), If(GetValue("BillingStatus"), "Active")), TCAdmin.SDK.Resources.Objects.BillingStatus)
            End Get
            Set(value As TCAdmin.SDK.Resources.Objects.BillingStatus)
                SetValue("BillingStatus", value.ToString())
            End Set
        End Property

        Public Property CustomCommandLine As String
            Get
                Return GetValue("CustomCommandLine")
            End Get
            Set(value As String)
                SetValue("CustomCommandLine", value)
            End Set
        End Property



        ''' <summary>The service's game, or Nothing.</summary>
        Public ReadOnly Property Game As Game
            Get
                Return GetById(Of Game)(Me.GameId)
            End Get
        End Property

        ''' <summary>Values that other programs keep with the service, by key (none are set here).</summary>
        Public ReadOnly Property AppData As AppData
            Get
                Return New AppData(GetValue("AppData"))
            End Get
        End Property

        ''' <summary>The game's port, stepped by its increment past the ports that services on the IP have.</summary>
        Public Shared Function GetFreePort(game As Game, ipAddress As String) As Integer
            Dim taken As List(Of Integer) = GetList(Of Service)().FindAll(Function(s) s.IpAddress = ipAddress).Select(Function(s) s.GamePort).ToList()
            Dim port As Integer = game.GamePort
            While taken.Contains(port)
                port += Math.Max(1, game.GamePortIncrement)
            End While
            Return port
        End Function

        ''' <summary>The service of ?serviceid= of the current request, or Nothing; a signed-in user who may not open it gets 403 (CheckAccess).</summary>
        Public Shared Function GetSelectedService() As Service
            Dim context As System.Web.HttpContext = System.Web.HttpContext.Current
            Dim id As Integer
            If context Is Nothing OrElse Not Integer.TryParse(context.Request.QueryString("serviceid"), id) Then Return Nothing
            Dim found As Service = GetById(Of Service)(id)
            If found IsNot Nothing Then CheckAccess(found.UserId)
            Return found
        End Function

        ''' <summary>
        ''' Ends the request with 403 when the signed-in user may not open a (game or voice) service of
        ''' this owner: only the staff (administrators, sub administrators), the owner, the users above
        ''' it (its reseller) and its sub users may. With no one signed in, the page's own checks decide.
        ''' </summary>
        Public Shared Sub CheckAccess(ownerId As Integer)
            Dim user As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If user Is Nothing OrElse user.UserType = TCAdmin.SDK.Objects.UserType.Admin OrElse user.UserType = TCAdmin.SDK.Objects.UserType.SubAdmin OrElse user.Id = ownerId Then Return
            Dim owner As TCAdmin.SDK.Objects.User = GetById(Of TCAdmin.SDK.Objects.User)(ownerId)
            If owner IsNot Nothing AndAlso (owner.IsChildOf(user) OrElse (user.IsSubUser AndAlso user.OwnerId = owner.Id)) Then Return
            Dim response As System.Web.HttpResponse = System.Web.HttpContext.Current.Response
            response.Clear()
            response.StatusCode = 403
            response.ContentType = "text/plain"
            response.Write("The service is not yours.")
            response.End()
        End Sub

        Public ReadOnly Property GameShortNameAndConnectionInfo As String
            Get
                Return String.Format("{0} - {1}:{2}", Me.GameShortName, Me.IpAddress, Me.GamePort)
            End Get
        End Property

        ''' <summary>The server the service runs on, or Nothing.</summary>
        Public ReadOnly Property Server As TCAdmin.SDK.Objects.Server
            Get
                Return GetById(Of TCAdmin.SDK.Objects.Server)(Me.ServerId)
            End Get
        End Property

        Private ReadOnly Property Monitor As TCAdmin.SDK.ServerMonitor
            Get
                Return Me.Server.GetMonitor()
            End Get
        End Property

        ''' <summary>The service's folder on its server: the one its settings give, else Services/(its id) on the server's disk.</summary>
        Public Property RootDirectory As String
            Get
                If Not String.IsNullOrEmpty(GetValue("RootDirectory")) Then Return GetValue("RootDirectory")
                Return Me.Monitor.Combine(Me.Monitor.Combine(Me.Monitor.GetRoot(), "Services"), Me.Id.ToString(Globalization.CultureInfo.InvariantCulture))
            End Get
            Set(value As String)
                SetValue("RootDirectory", value)
            End Set
        End Property

        ''' <summary>The executable the service runs: the one its settings give, else its game's in its folder (empty: none).</summary>
        Public Property Executable As String
            Get
                If Not String.IsNullOrEmpty(GetValue("Executable")) Then Return GetValue("Executable")
                Return If(Me.Game Is Nothing OrElse String.IsNullOrEmpty(Me.Game.RelativeExecutable), String.Empty, GetPath(Me.Game.RelativeExecutable))
            End Get
            Set(value As String)
                SetValue("Executable", value)
            End Set
        End Property

        ''' <summary>The folder the executable runs in: the one its settings give, else its game's working folder in the service's folder.</summary>
        Public Property WorkingDirectory As String
            Get
                If Not String.IsNullOrEmpty(GetValue("WorkingDirectory")) Then Return GetValue("WorkingDirectory")
                Return GetPath(If(Me.Game Is Nothing, Nothing, Me.Game.RelativeWorkingDir))
            End Get
            Set(value As String)
                SetValue("WorkingDirectory", value)
            End Set
        End Property

        ''' <summary>A path in the service's folder, from a path relative to it (a game's setting or a config file's).</summary>
        Public Function GetPath(relativePath As String) As String
            Return If(String.IsNullOrEmpty(relativePath), Me.RootDirectory, Me.Monitor.Combine(Me.RootDirectory, relativePath.TrimStart("\"c, "/"c)))
        End Function

        ''' <summary>The log the service's output is written to, in its folder; the log viewer and the web console read it.</summary>
        Public ReadOnly Property ConsoleLogFile As String
            Get
                Return GetPath("Console.log")
            End Get
        End Property

        ''' <summary>The command line the service's executable gets: the game's (its private one for a private service), then the service's own, with the service's variables put in.</summary>
        Public ReadOnly Property CommandLine As String
            Get
                Dim game As Game = Me.Game
                Dim gameCommandLine As String = If(Me.Private AndAlso Not String.IsNullOrEmpty(game.PrivateCommandLine), game.PrivateCommandLine, game.DefaultCommandLine)
                Return ReplaceVariables((gameCommandLine & " " & Me.CustomCommandLine).Trim(), Nothing)
            End Get
        End Property

        ''' <summary>
        ''' A text with the given values put in for their variables ($[Name] or ![Name]), then the
        ''' service's own (ServiceId, Name, IpAddress, GamePort, QueryPort, RConPort, Slots); a variable
        ''' that has no value is left out.
        ''' </summary>
        Public Function ReplaceVariables(text As String, values As IDictionary(Of String, String)) As String
            Dim own As New Dictionary(Of String, String) From {
                {"ServiceId", Me.Id.ToString()}, {"Name", Me.Name}, {"IpAddress", Me.IpAddress}, {"GamePort", Me.GamePort.ToString()},
                {"QueryPort", Me.QueryPort.ToString()}, {"RConPort", Me.RConPort.ToString()}, {"Slots", Me.Slots.ToString()}}
            Return System.Text.RegularExpressions.Regex.Replace(If(text, String.Empty), "[$!]\[([A-Za-z0-9_.]+)\]",
                Function(m)
                    Dim value As String = Nothing
                    If values IsNot Nothing AndAlso values.TryGetValue(m.Groups(1).Value, value) Then Return value
                    Return If(own.TryGetValue(m.Groups(1).Value, value), value, String.Empty)
                End Function)
        End Function

        ''' <summary>The forms of a game's config files that have a configuration editor, by config file id, in their view order: what a service is created, reinstalled or switched with.</summary>
        Public Shared Function GetConfigEditorForms(gameId As Integer) As List(Of KeyValuePair(Of Integer, String))
            Return GetList(Of GameConfigFile)().FindAll(Function(f) f.GameId = gameId AndAlso f.EnableConfigurationEditor).OrderBy(Function(f) f.ViewOrder).
                Select(Function(f) New KeyValuePair(Of Integer, String)(f.Id, f.FormItems)).ToList()
        End Function

        ''' <summary>Makes the service's folder on its server and writes its game's config files there, each from its template with the values given for it (by config file id; none: the service's own).</summary>
        Public Sub CreateFiles(configValues As IDictionary(Of Integer, Dictionary(Of String, String)))
            Me.Monitor.CreateDirectory(Me.RootDirectory)
            Dim gameId As Integer = Me.GameId
            For Each file As GameConfigFile In GetList(Of GameConfigFile)().FindAll(Function(f) f.GameId = gameId)
                Dim values As Dictionary(Of String, String) = Nothing
                If configValues IsNot Nothing Then configValues.TryGetValue(file.Id, values)
                WriteConfigFile(file, values)
            Next
        End Sub

        ''' <summary>Reinstalls the service: stops it, empties its folder and writes its config files again (as CreateFiles does).</summary>
        Public Sub Reinstall(configValues As IDictionary(Of Integer, Dictionary(Of String, String)))
            [Stop]()
            Me.Monitor.DeleteDirectory(Me.RootDirectory)
            CreateFiles(configValues)
        End Sub

        ''' <summary>Switches the service to another game: reinstalled with that game's files (as Reinstall does).</summary>
        Public Sub SwitchGame(game As Game, configValues As IDictionary(Of Integer, Dictionary(Of String, String)))
            [Stop]()
            Me.GameId = game.Id
            Me.GameShortName = game.ShortName
            Save()
            Reinstall(configValues)
        End Sub

        ''' <summary>Writes a config file of the game in the service's folder from its template and the values of its form, which the service keeps (none given: none kept).</summary>
        Public Sub WriteConfigFile(file As GameConfigFile, values As IDictionary(Of String, String))
            SaveConfigFile(file, ReplaceVariables(file.Template, values))
            Dim kept As System.Collections.Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(String.Empty)
            For Each value As KeyValuePair(Of String, String) In If(values, New Dictionary(Of String, String)())
                kept(value.Key) = value.Value
            Next
            SetValue("ConfigValues" & file.Id, If(kept.Count = 0, Nothing, kept.ToString()))
            Save()
        End Sub

        ''' <summary>The values of its form that a config file of the game was last written with (empty: none kept).</summary>
        Public Function GetConfigValues(file As GameConfigFile) As Dictionary(Of String, String)
            Dim kept As System.Collections.Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(If(GetValue("ConfigValues" & file.Id), String.Empty))
            Return kept.AllKeys.ToDictionary(Function(key) key, Function(key) kept(key))
        End Function

        ''' <summary>The text of a config file of the game in the service's folder (empty when it is not there).</summary>
        Public Function ReadConfigFile(file As GameConfigFile) As String
            Return Me.Monitor.ReadFile(GetPath(file.RelativePath))
        End Function

        Public Sub SaveConfigFile(file As GameConfigFile, text As String)
            Me.Monitor.WriteFile(GetPath(file.RelativePath), text)
        End Sub

        ''' <summary>The id of the process of the service's executable while it was last started (0: none).</summary>
        Public Property ProcessId As Integer
            Get
                Return CInt(If(GetValue("ProcessId"), "0"))
            End Get
            Private Set(value As Integer)
                SetValue("ProcessId", value)
            End Set
        End Property

        ''' <summary>When the service was last started.</summary>
        Public ReadOnly Property StartedOn As Date
            Get
                Return GetDate("StartedOn")
            End Get
        End Property

        ''' <summary>Running from a start until a stop, unless the executable it ran has ended.</summary>
        Public ReadOnly Property Status As TCAdmin.SDK.Resources.Objects.ServiceStatus
            Get
                If GetValue("Status") <> "Running" OrElse (Me.ProcessId <> 0 AndAlso Not Me.Monitor.IsProcessRunning(Me.ProcessId)) Then Return TCAdmin.SDK.Resources.Objects.ServiceStatus.Stopped
                Return TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            End Get
        End Property

        ''' <summary>Starts the service: runs its executable in its working folder with its command line when the executable is there; a service suspended (also by its billing status) is not started: an error says so.</summary>
        Public Sub Start()
            If Me.Suspended OrElse Me.BillingStatus = TCAdmin.SDK.Resources.Objects.BillingStatus.Suspended Then Throw New InvalidOperationException("The service is suspended and can't be started.")
            If Me.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running Then Return
            Dim executable As String = Me.Executable
            Me.ProcessId = If(String.IsNullOrEmpty(executable) OrElse Not Me.Monitor.FileExists(executable), 0,
                Me.Monitor.StartProcess(executable, Me.CommandLine, Me.WorkingDirectory, Me.ConsoleLogFile))
            SetValue("Status", "Running")
            SetValue("StartedOn", Date.UtcNow)
            Save()
        End Sub

        ''' <summary>Stops the service and the process of its executable.</summary>
        Public Sub [Stop]()
            If Me.ProcessId <> 0 Then Me.Monitor.StopProcess(Me.ProcessId)
            Me.ProcessId = 0
            SetValue("Status", "Stopped")
            Save()
        End Sub

        Public Sub Restart()
            [Stop]()
            Start()
        End Sub

        ''' <summary>Sends a line to the console (the input) of the service's running executable; False when none runs.</summary>
        Public Function SendConsoleInput(line As String) As Boolean
            Return Me.ProcessId <> 0 AndAlso Me.Monitor.WriteProcessInput(Me.ProcessId, line)
        End Function

        ''' <summary>What the service's executable has written (its console log).</summary>
        Public Function GetConsoleOutput() As String
            Return Me.Monitor.ReadFile(Me.ConsoleLogFile)
        End Function

        ''' <summary>Stops the service, deletes its folder on its server, and the service.</summary>
        Public Shadows Sub Delete()
            If Me.Server IsNot Nothing Then
                [Stop]()
                Me.Monitor.DeleteDirectory(Me.RootDirectory)
            End If
            MyBase.Delete()
        End Sub

        ''' <summary>The grid of services shows its name, address, port and slots, and the columns of its running process (PID, players, CPU, memory; memory share, limit and bandwidth offered); the other settings are offered, but none of the members that ask the service's server (its folder, command line and process).</summary>
        Public Overrides Function GetGridColumns() As List(Of TCAdmin.SDK.Objects.GridColumnInfo)
            Dim shown As String() = {"Name", "IpAddress", "GamePort", "Slots"}
            Dim columns As List(Of TCAdmin.SDK.Objects.GridColumnInfo) = MyBase.GetGridColumns().ConvertAll(Function(c) New TCAdmin.SDK.Objects.GridColumnInfo(c.Name, c.HeaderText, shown.Contains(c.Name)))
            columns.RemoveAll(Function(c) {"RootDirectory", "Executable", "WorkingDirectory", "ConsoleLogFile", "CommandLine", "ProcessId", "StartedOn", "Status"}.Contains(c.Name))
            ' The process columns show what the service's server's monitor knows of its running process.
            Const folder As String = "~/Interface/GameHosting/UserControls/Grid/GridColumns/"
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("Pid", "PID", True, folder & "ServicePid.ascx"))
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("Players", "Players", True, folder & "ServicePlayers.ascx"))
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("Cpu", "CPU", True, folder & "ServiceCpu.ascx"))
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("Memory", "Memory", True, folder & "ServiceMemory.ascx"))
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("MemoryPercent", "Memory %", False, folder & "ServiceMemoryPercent.ascx"))
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("MemoryLimit", "Memory Limit", False, folder & "ServiceMemoryLimit.ascx"))
            columns.Add(New TCAdmin.SDK.Objects.GridColumnInfo("Bandwidth", "Bandwidth", False, folder & "ServiceBandwidth.ascx"))
            Return columns
        End Function
    End Class
End Namespace
