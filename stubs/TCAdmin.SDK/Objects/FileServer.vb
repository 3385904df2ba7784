' Stand-in for the SDK's file server object (TCAdmin.SDK.Objects.FileServer): an FTP server that
' holds files for the services, kept in the object store with its address and account.
Namespace TCAdmin.SDK.Objects
    Public Class FileServer
        Inherits ObjectBase

        Public ReadOnly Property FileServerId As Integer
            Get
                Return Me.Id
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

        Public Property FtpIp As String
            Get
                Return GetValue("FtpIp")
            End Get
            Set(value As String)
                SetValue("FtpIp", value)
            End Set
        End Property

        Public Property FtpPort As Integer
            Get
                Return CInt(If(GetValue("FtpPort"), "21"))
            End Get
            Set(value As Integer)
                SetValue("FtpPort", value)
            End Set
        End Property

        Public Property FtpUser As String
            Get
                Return GetValue("FtpUser")
            End Get
            Set(value As String)
                SetValue("FtpUser", value)
            End Set
        End Property

        Public Property FtpPassword As String
            Get
                Return GetValue("FtpPassword")
            End Get
            Set(value As String)
                SetValue("FtpPassword", value)
            End Set
        End Property

        Public Property CaseSensitive As Boolean
            Get
                Return CBool(If(GetValue("CaseSensitive"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("CaseSensitive", value)
            End Set
        End Property

        ''' <summary>A setting that a module's part of the file server form keeps with it, by name (Nothing: not set).</summary>
        Public Property Setting(name As String) As String
            Get
                Return GetValue(name)
            End Get
            Set(value As String)
                SetValue(name, value)
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "FtpIp", "FtpPort", "FtpUser"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
