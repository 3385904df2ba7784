' Stand-in for the SDK's voice service (TCAdmin.GameHosting.SDK.Objects.TeamSpeakService): a
' user's virtual voice server on a voice server record (TeamSpeakId), known by its port, kept in
' the object store. Its running state, users, tokens and bans are the voice server program's, kept
' by the stand-in VoiceServerHost.
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class TeamSpeakService
        Inherits ObjectBase

        Private Const ColumnsFolder As String = "~/Interface/GameHosting/UserControls/Grid/GridColumns/"

        Private Function GetInteger(name As String) As Integer
            Return CInt(If(GetValue(name), "0"))
        End Function

        ''' <summary>The voice server record the service is made on.</summary>
        Public Property TeamSpeakId As Integer
            Get
                Return GetInteger("TeamSpeakId")
            End Get
            Set(value As Integer)
                SetValue("TeamSpeakId", value)
            End Set
        End Property

        Public Property Port As Integer
            Get
                Return GetInteger("Port")
            End Get
            Set(value As Integer)
                SetValue("Port", value)
            End Set
        End Property

        Public Property UserId As Integer
            Get
                Return GetInteger("UserId")
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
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

        Public Property Slots As Integer
            Get
                Return GetInteger("Slots")
            End Get
            Set(value As Integer)
                SetValue("Slots", value)
            End Set
        End Property

        Public Property IsPrivate As Boolean
            Get
                Return GetValue("IsPrivate") = "True"
            End Get
            Set(value As Boolean)
                SetValue("IsPrivate", value)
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

        ''' <summary>A suspended service is stopped and can't be started until it is enabled again.</summary>
        Public Property Suspended As Boolean
            Get
                Return GetValue("Suspended") = "True"
            End Get
            Set(value As Boolean)
                SetValue("Suspended", value)
            End Set
        End Property

        Public Property BillingStatus As String
            Get
                Return GetValue("BillingStatus")
            End Get
            Set(value As String)
                SetValue("BillingStatus", value)
            End Set
        End Property

        Public Property BillingId As String
            Get
                Return GetValue("BillingId")
            End Get
            Set(value As String)
                SetValue("BillingId", value)
            End Set
        End Property

        ''' <summary>The voice server record.</summary>
        Public ReadOnly Property TeamSpeakServer As TeamSpeakServer
            Get
                Return GetById(Of TeamSpeakServer)(Me.TeamSpeakId)
            End Get
        End Property

        ''' <summary>Host name and port users connect to.</summary>
        Public ReadOnly Property ConnectionInfo As String
            Get
                Dim server As TeamSpeakServer = Me.TeamSpeakServer
                Return String.Format("{0}:{1}", If(server Is Nothing, String.Empty, server.Hostname), Me.Port)
            End Get
        End Property

        ''' <summary>The virtual voice server in the voice server program.</summary>
        Public ReadOnly Property VirtualServer As VirtualVoiceServer
            Get
                Return VoiceServerHost.GetServer(Me.TeamSpeakId, Me.Port)
            End Get
        End Property

        ''' <summary>Finds the service of a voice server record and port.</summary>
        Public Shared Function Find(teamSpeakId As Integer, port As Integer) As TeamSpeakService
            Return GetList(Of TeamSpeakService)().Find(Function(s) s.TeamSpeakId = teamSpeakId AndAlso s.Port = port)
        End Function

        ''' <summary>A free port on the voice server record: its start port or the next after its services'.</summary>
        Public Shared Function NextPort(server As TeamSpeakServer) As Integer
            Dim used As List(Of Integer) = GetList(Of TeamSpeakService)().FindAll(Function(s) s.TeamSpeakId = server.Id).ConvertAll(Function(s) s.Port)
            Dim port As Integer = If(server.StartPort > 0, server.StartPort, If(server.Version = 2, 8767, 9987))
            While used.Contains(port)
                port += 1
            End While
            Return port
        End Function

        ''' <summary>Saves the record and makes its virtual server in the voice server program.</summary>
        Public Sub Create()
            Save()
            VoiceServerHost.Create(Me.TeamSpeakId, Me.Port, Me.Slots)
        End Sub

        ''' <summary>Deletes the record and its virtual server.</summary>
        Public Shadows Sub Delete()
            VoiceServerHost.Delete(Me.TeamSpeakId, Me.Port)
            MyBase.Delete()
        End Sub

        ''' <summary>Deletes the record only: the virtual server stays in the voice server program.</summary>
        Public Sub Detach()
            MyBase.Delete()
        End Sub

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim shown As String() = {"Name", "ConnectionInfo", "Slots"}
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns().ConvertAll(Function(c) New GridColumnInfo(c.Name, c.HeaderText, shown.Contains(c.Name)))
            columns.Add(New GridColumnInfo("Status", "Status", True, ColumnsFolder & "TeamSpeakServiceStatus.ascx"))
            columns.Add(New GridColumnInfo("Manager", "Manage", True, ColumnsFolder & "TeamSpeakServiceManager.ascx"))
            columns.Add(New GridColumnInfo("Browser", "Browser", False, ColumnsFolder & "TeamSpeakBrowser.ascx"))
            Return columns
        End Function
    End Class
End Namespace
