' Ties the page at ~/Public/GameHosting/FastDownloadSync.aspx to its FastDownloadSync base class
' and configures every instance before request handling begins. Construction stores the virtual
' path, fills the shared dependency list the first time through, and lifts the script timeout.
' FrameworkInitialize runs the base setup, applies page settings through __BuildControlTree and
' then attaches the cached dependencies. ProcessRequest only delegates to the base page, which
' drives the lifecycle and calls FrameworkInitialize.
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.Profile
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    <CompilerGlobalScope()> _
    Public Class public_gamehosting_fastdownloadsync_aspx
        Inherits Global.Monitor.Web.GameHosting.FastDownloadSync

        ''' <summary>
        ''' Lives for the whole application domain; once True, later constructors reuse
        ''' __fileDependencies instead of rebuilding it.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()> _
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Public/GameHosting/FastDownloadSync.aspx"
            If Not __initialized Then
                Dim dependencies(0) As String
                dependencies(0) = "~/Public/GameHosting/FastDownloadSync.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The value is in seconds: 30000000 / 86400 gives roughly 347 days before a request on
            ' this page times out.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As DefaultProfile
            Get
                ' CType raises InvalidCastException if the profile is of another type; a Nothing
                ' profile is returned as Nothing.
                Return CType(Me.Context.Profile, DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As public_gamehosting_fastdownloadsync_aspx)
            ' View state is encrypted on every response, whether or not any control asks for it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
        End Sub

        <DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 5381
        End Function

        <DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
