' Stand-in for the SDK's mod of a game (TCAdmin.GameHosting.SDK.Objects.GameMod): an add-on that the
' game's servers can install (the files for Windows and Linux, where they go, what it needs and what
' it can't go with, who may install it), kept in the object store with its game's id (GameId).
' Installing it on a game server can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameMod
        Inherits GameItem

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property ModGroup As String
            Get
                Return GetValue("ModGroup")
            End Get
            Set(value As String)
                SetValue("ModGroup", value)
            End Set
        End Property

        Public Property Comments As String
            Get
                Return GetValue("Comments")
            End Get
            Set(value As String)
                SetValue("Comments", value)
            End Set
        End Property

        Public Property InstallMessage As String
            Get
                Return GetValue("InstallMessage")
            End Get
            Set(value As String)
                SetValue("InstallMessage", value)
            End Set
        End Property

        Public Property HomePage As String
            Get
                Return GetValue("HomePage")
            End Get
            Set(value As String)
                SetValue("HomePage", value)
            End Set
        End Property

        Public Property Help As String
            Get
                Return GetValue("Help")
            End Get
            Set(value As String)
                SetValue("Help", value)
            End Set
        End Property

        Public Property WindowsFile As String
            Get
                Return GetValue("WindowsFile")
            End Get
            Set(value As String)
                SetValue("WindowsFile", value)
            End Set
        End Property

        Public Property LinuxFile As String
            Get
                Return GetValue("LinuxFile")
            End Get
            Set(value As String)
                SetValue("LinuxFile", value)
            End Set
        End Property

        Public Property ExtractPath As String
            Get
                Return GetValue("ExtractPath")
            End Get
            Set(value As String)
                SetValue("ExtractPath", value)
            End Set
        End Property

        Public Property CommandLine As String
            Get
                Return GetValue("CommandLine")
            End Get
            Set(value As String)
                SetValue("CommandLine", value)
            End Set
        End Property

        ''' <summary>The ids of the mods it needs, separated by commas.</summary>
        Public Property RequiredMods As String
            Get
                Return GetValue("RequiredMods")
            End Get
            Set(value As String)
                SetValue("RequiredMods", value)
            End Set
        End Property

        ''' <summary>The ids of the mods it can't be installed with, separated by commas.</summary>
        Public Property IncompatibleMods As String
            Get
                Return GetValue("IncompatibleMods")
            End Get
            Set(value As String)
                SetValue("IncompatibleMods", value)
            End Set
        End Property

        ''' <summary>The ids of the updates it needs, separated by commas.</summary>
        Public Property RequiredUpdates As String
            Get
                Return GetValue("RequiredUpdates")
            End Get
            Set(value As String)
                SetValue("RequiredUpdates", value)
            End Set
        End Property

        ''' <summary>How it asks for its settings: Both, DefaultValues, ConfigEditor or Silent.</summary>
        Public Property InstallType As String
            Get
                Return GetValue("InstallType")
            End Get
            Set(value As String)
                SetValue("InstallType", value)
            End Set
        End Property

        Public Property InstalledByDefault As Boolean
            Get
                Return CBool(If(GetValue("InstalledByDefault"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("InstalledByDefault", value)
            End Set
        End Property

        Public Property AskHostname As Boolean
            Get
                Return CBool(If(GetValue("AskHostname"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("AskHostname", value)
            End Set
        End Property

        Public Property AskRConPassword As Boolean
            Get
                Return CBool(If(GetValue("AskRConPassword"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("AskRConPassword", value)
            End Set
        End Property

        Public Property AskPrivatePassword As Boolean
            Get
                Return CBool(If(GetValue("AskPrivatePassword"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("AskPrivatePassword", value)
            End Set
        End Property

        Public Property Uninstallable As Boolean
            Get
                Return CBool(If(GetValue("Uninstallable"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Uninstallable", value)
            End Set
        End Property

        Public Property DisableRestart As Boolean
            Get
                Return CBool(If(GetValue("DisableRestart"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("DisableRestart", value)
            End Set
        End Property

        Public Property UserAccess As Boolean
            Get
                Return CBool(If(GetValue("UserAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("UserAccess", value)
            End Set
        End Property

        Public Property ResellerAccess As Boolean
            Get
                Return CBool(If(GetValue("ResellerAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ResellerAccess", value)
            End Set
        End Property

        Public Property SubAdminAccess As Boolean
            Get
                Return CBool(If(GetValue("SubAdminAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("SubAdminAccess", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the name, group and comments.</summary>
        Protected Overrides ReadOnly Property ShownColumns As String() = {"Name", "ModGroup", "Comments"}

        ''' <summary>Deletes the mod and its file lines.</summary>
        Public Shadows Sub Delete()
            GetList(Of ModAddLine)().FindAll(Function(l) l.ModId = Me.Id).ForEach(Sub(l) l.Delete())
            GetList(Of ModRemoveLine)().FindAll(Function(l) l.ModId = Me.Id).ForEach(Sub(l) l.Delete())
            MyBase.Delete()
        End Sub
    End Class
End Namespace
