' Sets up the page class that serves GameAdmin.aspx on top of the code-behind base
' Web.GameHosting.GameAdmin. The constructor sets the page's virtual path, builds its
' file-dependency list once into shared fields and raises the script timeout. FrameworkInitialize
' later builds the control tree and registers those dependencies, and ProcessRequest passes the
' request straight to the base page.
Imports System.Web.Hosting.HostingEnvironment
Imports System.EventArgs
Imports System.Web.Hosting

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Partial Class interface_gamehosting_callbacks_gameadmin_aspx
    Inherits Web.GameHosting.GameAdmin
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    Sub New()

        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CallBacks/GameAdmin.aspx"
        ' Because the flag is shared, only the first instance in the application domain wraps the
        ' dependency list, and later instances reuse __fileDependencies.
        If Not __initialized Then
            Dim dependencies(0) As String
            dependencies(0) = "~/Interface/GameHosting/CallBacks/GameAdmin.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30000000 lets a request run about 347 days (30000000 /
        ' 86400) before ASP.NET aborts it.
        Server.ScriptTimeout = 30000000

    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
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
