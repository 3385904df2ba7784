' Stand-in for the game-hosting SDK's game object (TCAdmin.GameHosting.SDK.Objects.Game): a game
' that game services are created from, kept in the object store, with the settings of the game
' form (~/Interface/GameHosting/UserControls/GameDetails.ascx). Deleting a game deletes the stored
' objects that belong to it (those of this assembly with its GameId, and its custom variables). Export
' and Import write and read a game's settings and sub-items as XML for the game import dialog.
Imports System.Globalization
Imports System.Reflection
Imports System.Xml
Imports TCAdmin.GameHosting.SDK.Resources.Objects
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class Game
        Inherits ObjectBase

        Public ReadOnly Property GameId As Integer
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

        ''' <summary>The name and, where the game names one, its operating system: "Name (Linux)", as the game lists of the tools show it.</summary>
        Public ReadOnly Property NameWithOperatingSystem As String
            Get
                Dim system As TCAdmin.SDK.Resources.Objects.OperatingSystem = CType(Me.OperatingSystem, TCAdmin.SDK.Resources.Objects.OperatingSystem)
                Return If([Enum].IsDefined(GetType(TCAdmin.SDK.Resources.Objects.OperatingSystem), system), Me.Name & " (" & system.ToString() & ")", Me.Name)
            End Get
        End Property

        Public Property ShortName As String
            Get
                Return GetValue("ShortName")
            End Get
            Set(value As String)
                SetValue("ShortName", value)
            End Set
        End Property

        Public Property V1GameId As String
            Get
                Return GetValue("V1GameId")
            End Get
            Set(value As String)
                SetValue("V1GameId", value)
            End Set
        End Property

        ''' <summary>The system the game runs on, kept as its number (the game form's list and its readers use the number).</summary>
        Public Property OperatingSystem As TCAdmin.SDK.Resources.Objects.OperatingSystem
            Get
                Return CType(CInt(If(GetValue("OperatingSystem"), "0")), TCAdmin.SDK.Resources.Objects.OperatingSystem)
            End Get
            Set(value As TCAdmin.SDK.Resources.Objects.OperatingSystem)
                SetValue("OperatingSystem", CInt(value))
            End Set
        End Property

        Public Property MinSlots As Integer
            Get
                Return CInt(If(GetValue("MinSlots"), "0"))
            End Get
            Set(value As Integer)
                SetValue("MinSlots", value)
            End Set
        End Property

        Public Property MaxSlots As Integer
            Get
                Return CInt(If(GetValue("MaxSlots"), "0"))
            End Get
            Set(value As Integer)
                SetValue("MaxSlots", value)
            End Set
        End Property

        Public Property DefaultSlots As Integer
            Get
                Return CInt(If(GetValue("DefaultSlots"), "0"))
            End Get
            Set(value As Integer)
                SetValue("DefaultSlots", value)
            End Set
        End Property

        Public Property ShowInCreateList As Boolean
            Get
                Return GetValue("ShowInCreateList") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ShowInCreateList", value)
            End Set
        End Property

        Public Property IsVoiceServer As Boolean
            Get
                Return GetValue("IsVoiceServer") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("IsVoiceServer", value)
            End Set
        End Property

        Public Property IsGameTemplate As Boolean
            Get
                Return GetValue("IsGameTemplate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("IsGameTemplate", value)
            End Set
        End Property

        Public Property CreateSymlink As Boolean
            Get
                Return GetValue("CreateSymlink") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("CreateSymlink", value)
            End Set
        End Property

        Public Property ExcludeFromLoadBalancing As Boolean
            Get
                Return GetValue("ExcludeFromLoadBalancing") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ExcludeFromLoadBalancing", value)
            End Set
        End Property

        Public Property QueryProtocol As String
            Get
                Return GetValue("QueryProtocol")
            End Get
            Set(value As String)
                SetValue("QueryProtocol", value)
            End Set
        End Property

        Public Property HostNameServerVariable As String
            Get
                Return GetValue("HostNameServerVariable")
            End Get
            Set(value As String)
                SetValue("HostNameServerVariable", value)
            End Set
        End Property

        Public Property MapServerVariable As String
            Get
                Return GetValue("MapServerVariable")
            End Get
            Set(value As String)
                SetValue("MapServerVariable", value)
            End Set
        End Property

        Public Property SlotsServerVariable As String
            Get
                Return GetValue("SlotsServerVariable")
            End Get
            Set(value As String)
                SetValue("SlotsServerVariable", value)
            End Set
        End Property

        Public Property PrivateServerVariable As String
            Get
                Return GetValue("PrivateServerVariable")
            End Get
            Set(value As String)
                SetValue("PrivateServerVariable", value)
            End Set
        End Property

        Public Property PrivateServerVariableValue As String
            Get
                Return GetValue("PrivateServerVariableValue")
            End Get
            Set(value As String)
                SetValue("PrivateServerVariableValue", value)
            End Set
        End Property

        Public Property ExcludeRules As String
            Get
                Return GetValue("ExcludeRules")
            End Get
            Set(value As String)
                SetValue("ExcludeRules", value)
            End Set
        End Property

        Public Property RConProtocol As String
            Get
                Return GetValue("RConProtocol")
            End Get
            Set(value As String)
                SetValue("RConProtocol", value)
            End Set
        End Property

        Public Property ServiceNameFromQuery As Boolean
            Get
                Return GetValue("ServiceNameFromQuery") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ServiceNameFromQuery", value)
            End Set
        End Property

        Public Property OnlyUsePrimaryIP As Boolean
            Get
                Return GetValue("OnlyUsePrimaryIP") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("OnlyUsePrimaryIP", value)
            End Set
        End Property

        Public Property OnlyUseDefaultPorts As Boolean
            Get
                Return GetValue("OnlyUseDefaultPorts") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("OnlyUseDefaultPorts", value)
            End Set
        End Property

        Public Property SupportsIpv6 As Boolean
            Get
                Return GetValue("SupportsIpv6") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("SupportsIpv6", value)
            End Set
        End Property

        Public Property UniquePorts As Integer
            Get
                Return CInt(If(GetValue("UniquePorts"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UniquePorts", value)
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

        Public Property CustomPort1 As Integer
            Get
                Return CInt(If(GetValue("CustomPort1"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort1", value)
            End Set
        End Property

        Public Property CustomPort2 As Integer
            Get
                Return CInt(If(GetValue("CustomPort2"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort2", value)
            End Set
        End Property

        Public Property CustomPort3 As Integer
            Get
                Return CInt(If(GetValue("CustomPort3"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort3", value)
            End Set
        End Property

        Public Property CustomPort4 As Integer
            Get
                Return CInt(If(GetValue("CustomPort4"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort4", value)
            End Set
        End Property

        Public Property CustomPort5 As Integer
            Get
                Return CInt(If(GetValue("CustomPort5"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort5", value)
            End Set
        End Property

        Public Property CustomPort6 As Integer
            Get
                Return CInt(If(GetValue("CustomPort6"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort6", value)
            End Set
        End Property

        Public Property CustomPort7 As Integer
            Get
                Return CInt(If(GetValue("CustomPort7"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort7", value)
            End Set
        End Property

        Public Property CustomPort8 As Integer
            Get
                Return CInt(If(GetValue("CustomPort8"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort8", value)
            End Set
        End Property

        Public Property CustomPort9 As Integer
            Get
                Return CInt(If(GetValue("CustomPort9"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort9", value)
            End Set
        End Property

        Public Property CustomPort10 As Integer
            Get
                Return CInt(If(GetValue("CustomPort10"), "0"))
            End Get
            Set(value As Integer)
                SetValue("CustomPort10", value)
            End Set
        End Property

        Public Property GamePortIncrement As Integer
            Get
                Return CInt(If(GetValue("GamePortIncrement"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GamePortIncrement", value)
            End Set
        End Property

        Public Property QueryPortExpression As String
            Get
                Return GetValue("QueryPortExpression")
            End Get
            Set(value As String)
                SetValue("QueryPortExpression", value)
            End Set
        End Property

        Public Property RConPortExpression As String
            Get
                Return GetValue("RConPortExpression")
            End Get
            Set(value As String)
                SetValue("RConPortExpression", value)
            End Set
        End Property

        Public Property CustomPort1Expression As String
            Get
                Return GetValue("CustomPort1Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort1Expression", value)
            End Set
        End Property

        Public Property CustomPort2Expression As String
            Get
                Return GetValue("CustomPort2Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort2Expression", value)
            End Set
        End Property

        Public Property CustomPort3Expression As String
            Get
                Return GetValue("CustomPort3Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort3Expression", value)
            End Set
        End Property

        Public Property CustomPort4Expression As String
            Get
                Return GetValue("CustomPort4Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort4Expression", value)
            End Set
        End Property

        Public Property CustomPort5Expression As String
            Get
                Return GetValue("CustomPort5Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort5Expression", value)
            End Set
        End Property

        Public Property CustomPort6Expression As String
            Get
                Return GetValue("CustomPort6Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort6Expression", value)
            End Set
        End Property

        Public Property CustomPort7Expression As String
            Get
                Return GetValue("CustomPort7Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort7Expression", value)
            End Set
        End Property

        Public Property CustomPort8Expression As String
            Get
                Return GetValue("CustomPort8Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort8Expression", value)
            End Set
        End Property

        Public Property CustomPort9Expression As String
            Get
                Return GetValue("CustomPort9Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort9Expression", value)
            End Set
        End Property

        Public Property CustomPort10Expression As String
            Get
                Return GetValue("CustomPort10Expression")
            End Get
            Set(value As String)
                SetValue("CustomPort10Expression", value)
            End Set
        End Property

        Public Property RelativeExecutable As String
            Get
                Return GetValue("RelativeExecutable")
            End Get
            Set(value As String)
                SetValue("RelativeExecutable", value)
            End Set
        End Property

        Public Property RelativeWorkingDir As String
            Get
                Return GetValue("RelativeWorkingDir")
            End Get
            Set(value As String)
                SetValue("RelativeWorkingDir", value)
            End Set
        End Property

        Public Property RelativeSubAdminFiles As String
            Get
                Return GetValue("RelativeSubAdminFiles")
            End Get
            Set(value As String)
                SetValue("RelativeSubAdminFiles", value)
            End Set
        End Property

        Public Property RelativeResellerFiles As String
            Get
                Return GetValue("RelativeResellerFiles")
            End Get
            Set(value As String)
                SetValue("RelativeResellerFiles", value)
            End Set
        End Property

        Public Property RelativeUserFiles As String
            Get
                Return GetValue("RelativeUserFiles")
            End Get
            Set(value As String)
                SetValue("RelativeUserFiles", value)
            End Set
        End Property

        Public Property FilesFolderName As String
            Get
                Return GetValue("FilesFolderName")
            End Get
            Set(value As String)
                SetValue("FilesFolderName", value)
            End Set
        End Property

        Public Property EnableFileIntegrity As Boolean
            Get
                Return GetValue("EnableFileIntegrity") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableFileIntegrity", value)
            End Set
        End Property

        Public Property FileIntegrityVerifyMethod As String
            Get
                Return GetValue("FileIntegrityVerifyMethod")
            End Get
            Set(value As String)
                SetValue("FileIntegrityVerifyMethod", value)
            End Set
        End Property

        Public Property IntegrityVerifyAfterCreate As Boolean
            Get
                Return GetValue("IntegrityVerifyAfterCreate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("IntegrityVerifyAfterCreate", value)
            End Set
        End Property

        Public Property IntegrityVerifyAfterReinstall As Boolean
            Get
                Return GetValue("IntegrityVerifyAfterReinstall") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("IntegrityVerifyAfterReinstall", value)
            End Set
        End Property

        Public Property IntegrityVerifyAfterModMapUpdate As Boolean
            Get
                Return GetValue("IntegrityVerifyAfterModMapUpdate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("IntegrityVerifyAfterModMapUpdate", value)
            End Set
        End Property

        Public Property EnableExternalDownload As Boolean
            Get
                Return GetValue("EnableExternalDownload") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableExternalDownload", value)
            End Set
        End Property

        Public Property ExternalDownloadUrl As String
            Get
                Return GetValue("ExternalDownloadUrl")
            End Get
            Set(value As String)
                SetValue("ExternalDownloadUrl", value)
            End Set
        End Property

        Public Property ExternalDownloadSaveName As String
            Get
                Return GetValue("ExternalDownloadSaveName")
            End Get
            Set(value As String)
                SetValue("ExternalDownloadSaveName", value)
            End Set
        End Property

        Public Property ExternalDownloadExtractOption As Integer
            Get
                Return CInt(If(GetValue("ExternalDownloadExtractOption"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ExternalDownloadExtractOption", value)
            End Set
        End Property

        Public Property ExternalDownloadScriptEngine As String
            Get
                Return GetValue("ExternalDownloadScriptEngine")
            End Get
            Set(value As String)
                SetValue("ExternalDownloadScriptEngine", value)
            End Set
        End Property

        Public Property ExternalDownloadScript As String
            Get
                Return GetValue("ExternalDownloadScript")
            End Get
            Set(value As String)
                SetValue("ExternalDownloadScript", value)
            End Set
        End Property

        Public Property ExternalDownloadLicense As String
            Get
                Return GetValue("ExternalDownloadLicense")
            End Get
            Set(value As String)
                SetValue("ExternalDownloadLicense", value)
            End Set
        End Property

        Public Property AlwaysStartCPU0 As Boolean
            Get
                Return GetValue("AlwaysStartCPU0") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("AlwaysStartCPU0", value)
            End Set
        End Property

        Public Property EnableInteractDesktop As Boolean
            Get
                Return GetValue("EnableInteractDesktop") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableInteractDesktop", value)
            End Set
        End Property

        Public Property EnableConfigFilesIcon As Boolean
            Get
                Return GetValue("EnableConfigFilesIcon") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableConfigFilesIcon", value)
            End Set
        End Property

        Public Property EnableLogViewer As Boolean
            Get
                Return GetValue("EnableLogViewer") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableLogViewer", value)
            End Set
        End Property

        Public Property LogExtensions As String
            Get
                Return GetValue("LogExtensions")
            End Get
            Set(value As String)
                SetValue("LogExtensions", value)
            End Set
        End Property

        Public Property BrandedText As String
            Get
                Return GetValue("BrandedText")
            End Get
            Set(value As String)
                SetValue("BrandedText", value)
            End Set
        End Property

        Public Property SpaceBrandedText As Boolean
            Get
                Return GetValue("SpaceBrandedText") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("SpaceBrandedText", value)
            End Set
        End Property

        Public Property BrandedTextAtEnd As Boolean
            Get
                Return GetValue("BrandedTextAtEnd") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("BrandedTextAtEnd", value)
            End Set
        End Property

        Public Property BrandedTextRegularExpression As String
            Get
                Return GetValue("BrandedTextRegularExpression")
            End Get
            Set(value As String)
                SetValue("BrandedTextRegularExpression", value)
            End Set
        End Property

        Public Property BrandedTextRegularExpressionCaseInsensitive As Boolean
            Get
                Return GetValue("BrandedTextRegularExpressionCaseInsensitive") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("BrandedTextRegularExpressionCaseInsensitive", value)
            End Set
        End Property

        Public Property StopDelay As Integer
            Get
                Return CInt(If(GetValue("StopDelay"), "0"))
            End Get
            Set(value As Integer)
                SetValue("StopDelay", value)
            End Set
        End Property

        Public Property ScheduledTasksLimit As Integer
            Get
                Return CInt(If(GetValue("ScheduledTasksLimit"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ScheduledTasksLimit", value)
            End Set
        End Property

        Public Property ForceConfigEditorCreation As Boolean
            Get
                Return GetValue("ForceConfigEditorCreation") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ForceConfigEditorCreation", value)
            End Set
        End Property

        Public Property CollapseModGroups As Boolean
            Get
                Return GetValue("CollapseModGroups") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("CollapseModGroups", value)
            End Set
        End Property

        Public Property DefaultCommandLine As String
            Get
                Return GetValue("DefaultCommandLine")
            End Get
            Set(value As String)
                SetValue("DefaultCommandLine", value)
            End Set
        End Property

        Public Property PrivateCommandLine As String
            Get
                Return GetValue("PrivateCommandLine")
            End Get
            Set(value As String)
                SetValue("PrivateCommandLine", value)
            End Set
        End Property

        Public Property DefaultCustomCommandLine As String
            Get
                Return GetValue("DefaultCustomCommandLine")
            End Get
            Set(value As String)
                SetValue("DefaultCustomCommandLine", value)
            End Set
        End Property

        Public Property PrivateCustomCommandLine As String
            Get
                Return GetValue("PrivateCustomCommandLine")
            End Get
            Set(value As String)
                SetValue("PrivateCustomCommandLine", value)
            End Set
        End Property

        Public Property DisableCustomCommandLineParameterSelection As Boolean
            Get
                Return GetValue("DisableCustomCommandLineParameterSelection") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("DisableCustomCommandLineParameterSelection", value)
            End Set
        End Property

        Public Property SteamUpdateType As String
            Get
                Return GetValue("SteamUpdateType")
            End Get
            Set(value As String)
                SetValue("SteamUpdateType", value)
            End Set
        End Property

        Public Property SteamGameType As String
            Get
                Return GetValue("SteamGameType")
            End Get
            Set(value As String)
                SetValue("SteamGameType", value)
            End Set
        End Property

        Public Property SteamStoreId As Integer
            Get
                Return CInt(If(GetValue("SteamStoreId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("SteamStoreId", value)
            End Set
        End Property

        Public Property SteamExtraOptions As String
            Get
                Return GetValue("SteamExtraOptions")
            End Get
            Set(value As String)
                SetValue("SteamExtraOptions", value)
            End Set
        End Property

        Public Property SteamAccount As String
            Get
                Return GetValue("SteamAccount")
            End Get
            Set(value As String)
                SetValue("SteamAccount", value)
            End Set
        End Property

        Public Property SteamPassword As String
            Get
                Return GetValue("SteamPassword")
            End Get
            Set(value As String)
                SetValue("SteamPassword", value)
            End Set
        End Property

        Public Property SteamValidate As Boolean
            Get
                Return GetValue("SteamValidate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("SteamValidate", value)
            End Set
        End Property

        Public Property SteamUpdateAfterCreate As Boolean
            Get
                Return GetValue("SteamUpdateAfterCreate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("SteamUpdateAfterCreate", value)
            End Set
        End Property

        Public Property SteamUpdateAsServiceUser As Boolean
            Get
                Return GetValue("SteamUpdateAsServiceUser") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("SteamUpdateAsServiceUser", value)
            End Set
        End Property

        Public Property PunkbusterUpdateEnabled As Boolean
            Get
                Return GetValue("PunkbusterUpdateEnabled") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("PunkbusterUpdateEnabled", value)
            End Set
        End Property

        Public Property RelativePunkbusterPath As String
            Get
                Return GetValue("RelativePunkbusterPath")
            End Get
            Set(value As String)
                SetValue("RelativePunkbusterPath", value)
            End Set
        End Property

        Public Property PunkbusterDownloadUrl As String
            Get
                Return GetValue("PunkbusterDownloadUrl")
            End Get
            Set(value As String)
                SetValue("PunkbusterDownloadUrl", value)
            End Set
        End Property

        Public Property PunkbusterUpdateAfterCreate As Boolean
            Get
                Return GetValue("PunkbusterUpdateAfterCreate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("PunkbusterUpdateAfterCreate", value)
            End Set
        End Property

        Public Property FileManagerSettings As String
            Get
                Return GetValue("FileManagerSettings")
            End Get
            Set(value As String)
                SetValue("FileManagerSettings", value)
            End Set
        End Property

        Public Property FeaturePermissions As String
            Get
                Return GetValue("FeaturePermissions")
            End Get
            Set(value As String)
                SetValue("FeaturePermissions", value)
            End Set
        End Property

        Public Property RunAs As Integer
            Get
                Return CInt(If(GetValue("RunAs"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RunAs", value)
            End Set
        End Property

        Public Property SpecificUser As String
            Get
                Return GetValue("SpecificUser")
            End Get
            Set(value As String)
                SetValue("SpecificUser", value)
            End Set
        End Property

        Public Property SpecificUserPassword As String
            Get
                Return GetValue("SpecificUserPassword")
            End Get
            Set(value As String)
                SetValue("SpecificUserPassword", value)
            End Set
        End Property

        Public Property ControlConsoleInput As Boolean
            Get
                Return GetValue("ControlConsoleInput") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ControlConsoleInput", value)
            End Set
        End Property

        Public Property ControlConsoleOutput As Boolean
            Get
                Return GetValue("ControlConsoleOutput") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ControlConsoleOutput", value)
            End Set
        End Property

        Public Property StopCommands As String
            Get
                Return GetValue("StopCommands")
            End Get
            Set(value As String)
                SetValue("StopCommands", value)
            End Set
        End Property

        Public Property StopCommandsWaitSeconds As Integer
            Get
                Return CInt(If(GetValue("StopCommandsWaitSeconds"), "0"))
            End Get
            Set(value As Integer)
                SetValue("StopCommandsWaitSeconds", value)
            End Set
        End Property

        Public Property EnableWebConsole As Boolean
            Get
                Return GetValue("EnableWebConsole") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableWebConsole", value)
            End Set
        End Property

        Public Property WebConsoleOutputSource As String
            Get
                Return GetValue("WebConsoleOutputSource")
            End Get
            Set(value As String)
                SetValue("WebConsoleOutputSource", value)
            End Set
        End Property

        Public Property WebConsoleOutputLogFile As String
            Get
                Return GetValue("WebConsoleOutputLogFile")
            End Get
            Set(value As String)
                SetValue("WebConsoleOutputLogFile", value)
            End Set
        End Property

        Public Property WebConsoleInputSource As String
            Get
                Return GetValue("WebConsoleInputSource")
            End Get
            Set(value As String)
                SetValue("WebConsoleInputSource", value)
            End Set
        End Property

        Public Property WebConsolePrintRConResponse As Boolean
            Get
                Return GetValue("WebConsolePrintRConResponse") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("WebConsolePrintRConResponse", value)
            End Set
        End Property

        Public Property InstallUserMailTemplate As String
            Get
                Return GetValue("InstallUserMailTemplate")
            End Get
            Set(value As String)
                SetValue("InstallUserMailTemplate", value)
            End Set
        End Property

        Public Property InstallAdminMailTemplate As String
            Get
                Return GetValue("InstallAdminMailTemplate")
            End Get
            Set(value As String)
                SetValue("InstallAdminMailTemplate", value)
            End Set
        End Property

        Public Property ReinstallUserMailTemplate As String
            Get
                Return GetValue("ReinstallUserMailTemplate")
            End Get
            Set(value As String)
                SetValue("ReinstallUserMailTemplate", value)
            End Set
        End Property

        Public Property ReinstallAdminMailTemplate As String
            Get
                Return GetValue("ReinstallAdminMailTemplate")
            End Get
            Set(value As String)
                SetValue("ReinstallAdminMailTemplate", value)
            End Set
        End Property

        Public Property EnableFastDownload As Boolean
            Get
                Return GetValue("EnableFastDownload") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableFastDownload", value)
            End Set
        End Property

        Public Property FastDownloadRoot As String
            Get
                Return GetValue("FastDownloadRoot")
            End Get
            Set(value As String)
                SetValue("FastDownloadRoot", value)
            End Set
        End Property

        Public Property FastDownloadUrl As String
            Get
                Return GetValue("FastDownloadUrl")
            End Get
            Set(value As String)
                SetValue("FastDownloadUrl", value)
            End Set
        End Property

        Public Property FastDownloadFiles As String
            Get
                Return GetValue("FastDownloadFiles")
            End Get
            Set(value As String)
                SetValue("FastDownloadFiles", value)
            End Set
        End Property

        Public Property FastDownloadExcludeFiles As String
            Get
                Return GetValue("FastDownloadExcludeFiles")
            End Get
            Set(value As String)
                SetValue("FastDownloadExcludeFiles", value)
            End Set
        End Property

        Public Property FastDownloadSyncOnCreate As Boolean
            Get
                Return GetValue("FastDownloadSyncOnCreate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("FastDownloadSyncOnCreate", value)
            End Set
        End Property

        Public Property FastDownloadAutoSync As Boolean
            Get
                Return GetValue("FastDownloadAutoSync") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("FastDownloadAutoSync", value)
            End Set
        End Property

        Public Property FastDownloadCompressFiles As Boolean
            Get
                Return GetValue("FastDownloadCompressFiles") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("FastDownloadCompressFiles", value)
            End Set
        End Property

        Public Property FastDownloadCompressFormat As String
            Get
                Return GetValue("FastDownloadCompressFormat")
            End Get
            Set(value As String)
                SetValue("FastDownloadCompressFormat", value)
            End Set
        End Property

        Public Property FastDownloadDiskSpace As Integer
            Get
                Return CInt(If(GetValue("FastDownloadDiskSpace"), "0"))
            End Get
            Set(value As Integer)
                SetValue("FastDownloadDiskSpace", value)
            End Set
        End Property

        ''' <summary>The BukGet settings of the game's config page (BukGet, the plug-in site, can't be had here).</summary>
        Public Property BukGetEnabled As Boolean
            Get
                Return GetValue("BukGetEnabled") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("BukGetEnabled", value)
            End Set
        End Property

        Public Property BukGetPluginsPath As String
            Get
                Return GetValue("BukGetPluginsPath")
            End Get
            Set(value As String)
                SetValue("BukGetPluginsPath", value)
            End Set
        End Property

        Public Property BukGetServerType As String
            Get
                Return GetValue("BukGetServerType")
            End Get
            Set(value As String)
                SetValue("BukGetServerType", value)
            End Set
        End Property

        ''' <summary>The game-tracker site settings of the game (the site itself can't be had here): integration, submission, the site's game type, the banners shown and their custom code.</summary>
        Public Property GameTrackerEnabled As Boolean
            Get
                Return GetValue("GameTrackerEnabled") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerEnabled", value)
            End Set
        End Property

        Public Property GameTrackerSubmitPublic As Boolean
            Get
                Return GetValue("GameTrackerSubmitPublic") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerSubmitPublic", value)
            End Set
        End Property

        Public Property GameTrackerSubmitPrivate As Boolean
            Get
                Return GetValue("GameTrackerSubmitPrivate") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerSubmitPrivate", value)
            End Set
        End Property

        Public Property GameTrackerUserSubmission As Boolean
            Get
                Return GetValue("GameTrackerUserSubmission") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerUserSubmission", value)
            End Set
        End Property

        Public Property GameTrackerGameType As String
            Get
                Return GetValue("GameTrackerGameType")
            End Get
            Set(value As String)
                SetValue("GameTrackerGameType", value)
            End Set
        End Property

        Public Property GameTrackerShow560x95Banner As Boolean
            Get
                Return GetValue("GameTrackerShow560x95Banner") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerShow560x95Banner", value)
            End Set
        End Property

        Public Property GameTrackerShow350x20Banner As Boolean
            Get
                Return GetValue("GameTrackerShow350x20Banner") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerShow350x20Banner", value)
            End Set
        End Property

        Public Property GameTrackerShow160Banner As Boolean
            Get
                Return GetValue("GameTrackerShow160Banner") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerShow160Banner", value)
            End Set
        End Property

        Public Property GameTrackerShowHtmlBanner As Boolean
            Get
                Return GetValue("GameTrackerShowHtmlBanner") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("GameTrackerShowHtmlBanner", value)
            End Set
        End Property

        Public Property GameTracker560x95BannerHtmlCode As String
            Get
                Return GetValue("GameTracker560x95BannerHtmlCode")
            End Get
            Set(value As String)
                SetValue("GameTracker560x95BannerHtmlCode", value)
            End Set
        End Property

        Public Property GameTracker560x95BannerForumCode As String
            Get
                Return GetValue("GameTracker560x95BannerForumCode")
            End Get
            Set(value As String)
                SetValue("GameTracker560x95BannerForumCode", value)
            End Set
        End Property

        Public Property GameTracker350x20BannerHtmlCode As String
            Get
                Return GetValue("GameTracker350x20BannerHtmlCode")
            End Get
            Set(value As String)
                SetValue("GameTracker350x20BannerHtmlCode", value)
            End Set
        End Property

        Public Property GameTracker350x20BannerForumCode As String
            Get
                Return GetValue("GameTracker350x20BannerForumCode")
            End Get
            Set(value As String)
                SetValue("GameTracker350x20BannerForumCode", value)
            End Set
        End Property

        Public Property GameTracker160BannerHtmlCode As String
            Get
                Return GetValue("GameTracker160BannerHtmlCode")
            End Get
            Set(value As String)
                SetValue("GameTracker160BannerHtmlCode", value)
            End Set
        End Property

        Public Property GameTracker160BannerForumCode As String
            Get
                Return GetValue("GameTracker160BannerForumCode")
            End Get
            Set(value As String)
                SetValue("GameTracker160BannerForumCode", value)
            End Set
        End Property

        Public Property GameTrackerHtmlBannerHtmlCode As String
            Get
                Return GetValue("GameTrackerHtmlBannerHtmlCode")
            End Get
            Set(value As String)
                SetValue("GameTrackerHtmlBannerHtmlCode", value)
            End Set
        End Property

        Public Property GameTrackerHtmlBannerForumCode As String
            Get
                Return GetValue("GameTrackerHtmlBannerForumCode")
            End Get
            Set(value As String)
                SetValue("GameTrackerHtmlBannerForumCode", value)
            End Set
        End Property

        ''' <summary>The query monitoring settings of the game: how often its services are queried, and which mail templates go out when a query fails, the slots grow, a private service turns public or the branding goes; the monitor runs them.</summary>
        Public Property QueryInterval As Integer
            Get
                Return CInt(If(GetValue("QueryInterval"), "0"))
            End Get
            Set(value As Integer)
                SetValue("QueryInterval", value)
            End Set
        End Property

        Public Property QueryIntervalRetry As Integer
            Get
                Return CInt(If(GetValue("QueryIntervalRetry"), "0"))
            End Get
            Set(value As Integer)
                SetValue("QueryIntervalRetry", value)
            End Set
        End Property

        Public Property QueryMaxRestarts As Integer
            Get
                Return CInt(If(GetValue("QueryMaxRestarts"), "0"))
            End Get
            Set(value As Integer)
                SetValue("QueryMaxRestarts", value)
            End Set
        End Property

        Public Property AdditionalSlotsAllowed As Integer
            Get
                Return CInt(If(GetValue("AdditionalSlotsAllowed"), "0"))
            End Get
            Set(value As Integer)
                SetValue("AdditionalSlotsAllowed", value)
            End Set
        End Property

        Public Property StatsCollectionInterval As Integer
            Get
                Return CInt(If(GetValue("StatsCollectionInterval"), "0"))
            End Get
            Set(value As Integer)
                SetValue("StatsCollectionInterval", value)
            End Set
        End Property

        Public Property DetailedStatsMaxDays As Integer
            Get
                Return CInt(If(GetValue("DetailedStatsMaxDays"), "0"))
            End Get
            Set(value As Integer)
                SetValue("DetailedStatsMaxDays", value)
            End Set
        End Property

        Public Property HistoricalStatsMaxDays As Integer
            Get
                Return CInt(If(GetValue("HistoricalStatsMaxDays"), "0"))
            End Get
            Set(value As Integer)
                SetValue("HistoricalStatsMaxDays", value)
            End Set
        End Property

        Public Property EnableQueryFailureDetection As Boolean
            Get
                Return GetValue("EnableQueryFailureDetection") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableQueryFailureDetection", value)
            End Set
        End Property

        Public Property EnableSlotDetection As Boolean
            Get
                Return GetValue("EnableSlotDetection") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableSlotDetection", value)
            End Set
        End Property

        Public Property EnablePrivateDetection As Boolean
            Get
                Return GetValue("EnablePrivateDetection") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnablePrivateDetection", value)
            End Set
        End Property

        Public Property EnableBrandDetection As Boolean
            Get
                Return GetValue("EnableBrandDetection") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableBrandDetection", value)
            End Set
        End Property

        Public Property EnableRuleDetection As Boolean
            Get
                Return GetValue("EnableRuleDetection") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableRuleDetection", value)
            End Set
        End Property

        Public Property EnableLiveStats As Boolean
            Get
                Return GetValue("EnableLiveStats") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableLiveStats", value)
            End Set
        End Property

        Public Property EnableStats As Boolean
            Get
                Return GetValue("EnableStats") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("EnableStats", value)
            End Set
        End Property

        Public Property QueryFailureActions As Long
            Get
                Return CLng(If(GetValue("QueryFailureActions"), "0"))
            End Get
            Set(value As Long)
                SetValue("QueryFailureActions", value)
            End Set
        End Property

        Public Property MaxQueryFailuresActions As Long
            Get
                Return CLng(If(GetValue("MaxQueryFailuresActions"), "0"))
            End Get
            Set(value As Long)
                SetValue("MaxQueryFailuresActions", value)
            End Set
        End Property

        Public Property SlotDetectionActions As Long
            Get
                Return CLng(If(GetValue("SlotDetectionActions"), "0"))
            End Get
            Set(value As Long)
                SetValue("SlotDetectionActions", value)
            End Set
        End Property

        Public Property PrivateDetectionActions As Long
            Get
                Return CLng(If(GetValue("PrivateDetectionActions"), "0"))
            End Get
            Set(value As Long)
                SetValue("PrivateDetectionActions", value)
            End Set
        End Property

        Public Property BrandDetectionActions As Long
            Get
                Return CLng(If(GetValue("BrandDetectionActions"), "0"))
            End Get
            Set(value As Long)
                SetValue("BrandDetectionActions", value)
            End Set
        End Property

        Public Property QueryFailureUserTemplate As String
            Get
                Return GetValue("QueryFailureUserTemplate")
            End Get
            Set(value As String)
                SetValue("QueryFailureUserTemplate", value)
            End Set
        End Property

        Public Property QueryFailureAdminTemplate As String
            Get
                Return GetValue("QueryFailureAdminTemplate")
            End Get
            Set(value As String)
                SetValue("QueryFailureAdminTemplate", value)
            End Set
        End Property

        Public Property MaxQueryFailuresUserTemplate As String
            Get
                Return GetValue("MaxQueryFailuresUserTemplate")
            End Get
            Set(value As String)
                SetValue("MaxQueryFailuresUserTemplate", value)
            End Set
        End Property

        Public Property MaxQueryFailuresAdminTemplate As String
            Get
                Return GetValue("MaxQueryFailuresAdminTemplate")
            End Get
            Set(value As String)
                SetValue("MaxQueryFailuresAdminTemplate", value)
            End Set
        End Property

        Public Property SlotDetectionUserTemplate As String
            Get
                Return GetValue("SlotDetectionUserTemplate")
            End Get
            Set(value As String)
                SetValue("SlotDetectionUserTemplate", value)
            End Set
        End Property

        Public Property SlotDetectionAdminTemplate As String
            Get
                Return GetValue("SlotDetectionAdminTemplate")
            End Get
            Set(value As String)
                SetValue("SlotDetectionAdminTemplate", value)
            End Set
        End Property

        Public Property PrivateDetectionUserTemplate As String
            Get
                Return GetValue("PrivateDetectionUserTemplate")
            End Get
            Set(value As String)
                SetValue("PrivateDetectionUserTemplate", value)
            End Set
        End Property

        Public Property PrivateDetectionAdminTemplate As String
            Get
                Return GetValue("PrivateDetectionAdminTemplate")
            End Get
            Set(value As String)
                SetValue("PrivateDetectionAdminTemplate", value)
            End Set
        End Property

        Public Property BrandDetectionUserTemplate As String
            Get
                Return GetValue("BrandDetectionUserTemplate")
            End Get
            Set(value As String)
                SetValue("BrandDetectionUserTemplate", value)
            End Set
        End Property

        Public Property BrandDetectionAdminTemplate As String
            Get
                Return GetValue("BrandDetectionAdminTemplate")
            End Get
            Set(value As String)
                SetValue("BrandDetectionAdminTemplate", value)
            End Set
        End Property

        ''' <summary>Values that other programs keep with the game, by key (none are set here).</summary>
        Public ReadOnly Property AppData As AppData
            Get
                Return New AppData(GetValue("AppData"))
            End Get
        End Property

        ''' <summary>The game templates whose settings the game takes, by group (name=value pairs).</summary>
        Public Property Templates As String
            Get
                Return GetValue("Templates")
            End Get
            Set(value As String)
                SetValue("Templates", value)
            End Set
        End Property

        ''' <summary>The game of ?gameid= of the current request, else the game of its service (?serviceid=), or Nothing.</summary>
        Public Shared Function GetSelectedGame() As Game
            Dim context As System.Web.HttpContext = System.Web.HttpContext.Current
            Dim id As Integer
            If context Is Nothing Then Return Nothing
            If Not Integer.TryParse(context.Request.QueryString("gameid"), id) Then
                Dim service As Service = Service.GetSelectedService()
                Return If(service Is Nothing, Nothing, service.Game)
            End If
            Return GetById(Of Game)(id)
        End Function

        ''' <summary>Deletes the game and the stored objects of this assembly that belong to it (their GameId is its id), and its custom variables.</summary>
        Public Shadows Sub Delete()
            For Each t As Type In GetType(Game).Assembly.GetTypes().Concat({GetType(CustomVariable)})
                Dim gameIdProperty As PropertyInfo = t.GetProperty("GameId")
                If t Is GetType(Game) OrElse Not t.IsSubclassOf(GetType(ObjectBase)) OrElse t.IsAbstract OrElse gameIdProperty Is Nothing Then Continue For
                For Each item As ObjectBase In GetList(t)
                    If CInt(gameIdProperty.GetValue(item)) = Me.Id Then item.Delete()
                Next
            Next
            MyBase.Delete()
        End Sub

        ''' <summary>The kinds of a game's sub-items that Export writes and Import brings, by the import feature they belong to.</summary>
        Private Shared ReadOnly FeatureItems As New Dictionary(Of ImportFeatures, Type()) From {
            {ImportFeatures.ConfigFiles, {GetType(GameConfigFile)}}, {ImportFeatures.CustomVariables, {GetType(CustomVariable)}},
            {ImportFeatures.Mods, {GetType(GameMod), GetType(ModAddLine), GetType(ModRemoveLine)}}, {ImportFeatures.MapPacks, {GetType(GameMapPack)}},
            {ImportFeatures.Scripts, {GetType(GameScript)}}, {ImportFeatures.Updates, {GetType(GameUpdate)}}, {ImportFeatures.Keys, {GetType(GameKey)}},
            {ImportFeatures.Links, {GetType(GameLink)}}, {ImportFeatures.MailTemplates, {GetType(GameMailTemplate)}},
            {ImportFeatures.FileSystemPermissions, {GetType(GameFileSystem)}}, {ImportFeatures.QueryMonitoringRules, {GetType(QueryMonitoringRule)}}}

        ''' <summary>The properties of sub-items that hold ids of other sub-items of the game (separated by commas), and the kind of those.</summary>
        Private Shared ReadOnly ItemReferences As Tuple(Of Type, String, Type)() = {
            Tuple.Create(GetType(ModLine), "ModId", GetType(GameMod)), Tuple.Create(GetType(GameMod), "RequiredMods", GetType(GameMod)),
            Tuple.Create(GetType(GameMod), "IncompatibleMods", GetType(GameMod)), Tuple.Create(GetType(GameMod), "RequiredUpdates", GetType(GameUpdate)),
            Tuple.Create(GetType(QueryMonitoringRule), "Scripts", GetType(GameScript))}

        ''' <summary>The game as an XML document: a Game element with a Setting element for each setting that is set, and an Item element (its type, id and a Value element a value) for each of its sub-items.</summary>
        Public Function Export() As String
            Dim document As New XmlDocument()
            Dim root As XmlElement = document.AppendChild(document.CreateElement("Game"))
            WriteValues(root, "Setting", Me, Settings())
            For Each itemType As Type In FeatureItems.Values.SelectMany(Function(types) types)
                For Each item As ObjectBase In GetItems(itemType, Me.Id)
                    Dim element As XmlElement = root.AppendChild(document.CreateElement("Item"))
                    element.SetAttribute("Type", itemType.Name)
                    element.SetAttribute("Id", item.Id.ToString(CultureInfo.InvariantCulture))
                    WriteValues(element, "Value", item, ItemValues(itemType))
                Next
            Next
            Return document.OuterXml
        End Function

        ''' <summary>
        ''' Takes the features given of a game exported by Export, and saves the game: its settings (a new game
        ''' always takes them) and the sub-items of each kind given, which replace the game's own of that kind; the ids
        ''' of other sub-items that they hold point at the copies. A document that is no such export throws a FormatException.
        ''' </summary>
        Public Sub Import(exported As String, features As ImportFeatures)
            Dim document As New XmlDocument With {.PreserveWhitespace = True}
            Try
                document.LoadXml(exported)
            Catch ex As XmlException
                Throw New FormatException("The file is not an exported game.", ex)
            End Try
            If document.DocumentElement.Name <> "Game" Then Throw New FormatException("The file is not an exported game.")
            If Me.Id = 0 OrElse features.HasFlag(ImportFeatures.Settings) Then ReadValues(document.DocumentElement, "Setting", Me, Settings())
            Me.Save()
            Dim copies As New Dictionary(Of Type, Dictionary(Of String, String))()
            Dim imported As New List(Of ObjectBase)()
            For Each itemType As Type In FeatureItems.Where(Function(f) features.HasFlag(f.Key)).SelectMany(Function(f) f.Value)
                For Each item As ObjectBase In GetItems(itemType, Me.Id)
                    item.Delete()
                Next
                copies(itemType) = New Dictionary(Of String, String)()
                For Each element As XmlElement In document.DocumentElement.SelectNodes("Item[@Type='" & itemType.Name & "']")
                    Dim item As ObjectBase = DirectCast(Activator.CreateInstance(itemType), ObjectBase)
                    ReadValues(element, "Value", item, ItemValues(itemType))
                    itemType.GetProperty("GameId").SetValue(item, Me.Id)
                    item.Save()
                    copies(itemType)(element.GetAttribute("Id")) = item.Id.ToString(CultureInfo.InvariantCulture)
                    imported.Add(item)
                Next
            Next
            For Each item As ObjectBase In imported
                For Each reference As Tuple(Of Type, String, Type) In ItemReferences.Where(Function(r) r.Item1.IsInstanceOfType(item) AndAlso copies.ContainsKey(r.Item3))
                    Dim ids As Dictionary(Of String, String) = copies(reference.Item3)
                    Dim p As PropertyInfo = item.GetType().GetProperty(reference.Item2)
                    Dim value As String = Convert.ToString(p.GetValue(item), CultureInfo.InvariantCulture)
                    If Not String.IsNullOrEmpty(value) Then SetText(item, p, String.Join(",", value.Split(","c).Select(Function(id) If(ids.ContainsKey(id), ids(id), id))))
                Next
                item.Save()
            Next
        End Sub

        ''' <summary>The stored sub-items of that kind of the game.</summary>
        Private Shared Function GetItems(itemType As Type, gameId As Integer) As List(Of ObjectBase)
            Dim gameIdProperty As PropertyInfo = itemType.GetProperty("GameId")
            Return GetList(itemType).FindAll(Function(i) CInt(gameIdProperty.GetValue(i)) = gameId)
        End Function

        ''' <summary>The values of a sub-item that Export writes: its properties of a plain type that can be set, but its id and its game's.</summary>
        Private Shared Function ItemValues(itemType As Type) As IEnumerable(Of PropertyInfo)
            Return itemType.GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(p) p.CanRead AndAlso p.CanWrite AndAlso p.Name <> "Id" AndAlso p.Name <> "GameId" AndAlso
                (p.PropertyType.IsPrimitive OrElse p.PropertyType.IsEnum OrElse p.PropertyType Is GetType(String)))
        End Function

        ''' <summary>Writes an element of that name for each property that is set: its name in the Name attribute, its value as the text.</summary>
        Private Shared Sub WriteValues(parent As XmlElement, elementName As String, source As Object, properties As IEnumerable(Of PropertyInfo))
            For Each p As PropertyInfo In properties
                Dim value As Object = p.GetValue(source)
                If value Is Nothing Then Continue For
                Dim element As XmlElement = parent.AppendChild(parent.OwnerDocument.CreateElement(elementName))
                element.SetAttribute("Name", p.Name)
                element.InnerText = Convert.ToString(value, CultureInfo.InvariantCulture)
            Next
        End Sub

        ''' <summary>Sets the property that each element of that name names to the element's text.</summary>
        Private Shared Sub ReadValues(parent As XmlElement, elementName As String, target As Object, properties As IEnumerable(Of PropertyInfo))
            For Each element As XmlElement In parent.SelectNodes(elementName)
                Dim p As PropertyInfo = properties.FirstOrDefault(Function(x) x.Name = element.GetAttribute("Name"))
                If p IsNot Nothing Then SetText(target, p, element.InnerText)
            Next
        End Sub

        ''' <summary>Sets a property from its text (an enum by its name or number).</summary>
        Private Shared Sub SetText(target As Object, p As PropertyInfo, text As String)
            p.SetValue(target, If(p.PropertyType.IsEnum, [Enum].Parse(p.PropertyType, text), Convert.ChangeType(text, p.PropertyType, CultureInfo.InvariantCulture)))
        End Sub

        ''' <summary>The game's own settings: the properties it declares that can be set.</summary>
        Private Shared Function Settings() As IEnumerable(Of PropertyInfo)
            Return GetType(Game).GetProperties(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(p) p.CanWrite)
        End Function

        ''' <summary>The grid of games shows its name, short name and system; the other settings are offered.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim shown As String() = {"Name", "ShortName", "OperatingSystem", "MaxSlots"}
            Return MyBase.GetGridColumns().ConvertAll(Function(c) New GridColumnInfo(c.Name, c.HeaderText, shown.Contains(c.Name)))
        End Function
    End Class
End Namespace
