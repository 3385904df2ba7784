' Sets up the license agreement page, which uses no master page and creates no child controls in
' this class. The constructor records the virtual path and, once per application domain, reads the
' string resource and wraps a dependency list that holds only the page's own file.
' FrameworkInitialize then points the page at the resource, applies page options through
' __BuildControlTree and attaches the dependency.
Namespace ASP

    ''' <summary>
    ''' IReadOnlySessionState gives this page read-only session access with no exclusive session
    ''' lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gamelicenseagreement_aspx
        Inherits Global.Web.GameHosting.GameLicenseAgreement
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared flag, so the first instance performs the setup and later instances skip it.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/GameLicenseAgreement.aspx"
            If Not __initialized Then
                __stringResource = ReadStringResource()
                ' A bound of 0 gives a single-element array.
                Dim dependencies(0) As String
                dependencies(0) = "~/Interface/GameHosting/GameLicenseAgreement.aspx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Seconds, enforced only when debug compilation is off.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' Throws InvalidCastException if the profile is not a DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' The base class must wire its own handlers, because name-based event binding is
                ' off.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamelicenseagreement_aspx)
            ' Forces view state encryption for this page.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is applied during the tree build, before any Init handler runs.
            InitializeCulture()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Set before the tree build, so the resource is available from the start.
            SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A constant hash for this page's control hierarchy, used when view state is
            ' validated.
            Return 5381
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Runs the base page lifecycle unchanged.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
