' Stand-in for the SDK's voice server record (TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer): a
' TeamSpeak server program (its address, query port, super admin login and the defaults of the
' voice services made on it), kept in the object store. The program itself can't be had: its
' virtual voice servers are kept by the stand-in VoiceServerHost.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class TeamSpeakServer
        Inherits ObjectBase

        Private Function GetInteger(name As String, Optional defaultValue As Integer = 0) As Integer
            Dim value As String = GetValue(name)
            Return If(value Is Nothing, defaultValue, CInt(value))
        End Function

        Public ReadOnly Property TeamSpeakId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public ReadOnly Property NameWithVersion As String
            Get
                Return String.Format("{0} (Teamspeak {1})", Me.Name, Me.Version)
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Hostname As String
            Get
                Return GetValue("Hostname")
            End Get
            Set(value As String)
                SetValue("Hostname", value)
            End Set
        End Property

        ''' <summary>2 or 3.</summary>
        Public Property Version As Integer
            Get
                Return GetInteger("Version", 3)
            End Get
            Set(value As Integer)
                SetValue("Version", value)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return GetValue("Enabled") <> "False"
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        Public Property DatacenterId As Integer
            Get
                Return GetInteger("DatacenterId")
            End Get
            Set(value As Integer)
                SetValue("DatacenterId", value)
            End Set
        End Property

        Public Property OwnerId As Integer
            Get
                Return GetInteger("OwnerId")
            End Get
            Set(value As Integer)
                SetValue("OwnerId", value)
            End Set
        End Property

        Public Property TelnetPort As Integer
            Get
                Return GetInteger("TelnetPort")
            End Get
            Set(value As Integer)
                SetValue("TelnetPort", value)
            End Set
        End Property

        Public Property WebPort As Integer
            Get
                Return GetInteger("WebPort")
            End Get
            Set(value As Integer)
                SetValue("WebPort", value)
            End Set
        End Property

        ''' <summary>The first port given to a new voice service.</summary>
        Public Property StartPort As Integer
            Get
                Return GetInteger("StartPort")
            End Get
            Set(value As Integer)
                SetValue("StartPort", value)
            End Set
        End Property

        Public Property SuperAdmin As String
            Get
                Return GetValue("SuperAdmin")
            End Get
            Set(value As String)
                SetValue("SuperAdmin", value)
            End Set
        End Property

        Public Property SuperAdminPassword As String
            Get
                Return GetValue("SuperAdminPassword")
            End Get
            Set(value As String)
                SetValue("SuperAdminPassword", value)
            End Set
        End Property

        ''' <summary>The form's other settings (web post, welcome message, quotas, snapshots, service settings), by name.</summary>
        Public Property Setting(name As String) As String
            Get
                Return If(GetValue("Setting." & name), String.Empty)
            End Get
            Set(value As String)
                SetValue("Setting." & name, value)
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim shown As String() = {"Name", "Hostname", "Version", "Enabled"}
            Return MyBase.GetGridColumns().ConvertAll(Function(c) New GridColumnInfo(c.Name, c.HeaderText, shown.Contains(c.Name)))
        End Function
    End Class
End Namespace
