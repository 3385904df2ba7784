' Sets up the page class for the callback page at the constructor's virtual path, deriving from
' the base page TeamSpeakServiceManager1. Construction sets the virtual path, wraps the .aspx
' dependency once per application domain and lengthens the script timeout. FrameworkInitialize
' then builds the controls and attaches the dependencies, after which requests go unchanged to the
' base ProcessRequest.
Imports System.Web.Hosting.HostingEnvironment
Imports System.Web.Hosting
Imports Web.GameHosting


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Partial Class interface_gamehosting_callbacks_teamspeakservicemanager_aspx
    Inherits TeamSpeakServiceManager1
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    Sub New()

        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CallBacks/TeamSpeakServiceManager.aspx"
        If Not __initialized Then
            Dim dependencies(0) As String
            dependencies(0) = "~/Interface/GameHosting/CallBacks/TeamSpeakServiceManager.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Server.ScriptTimeout = 30000000

    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' With auto events off, handlers named like Page_Load are not bound by their names and
            ' must be attached explicitly.
            Return False
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' The cast throws InvalidCastException if the running application object is not a
            ' global_asax.
            Return CType(Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        ' Registering the wrapped .aspx path ties the built page to that file, so editing the file
        ' invalidates it.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1616687229
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
