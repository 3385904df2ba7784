' Serves the page at ~/Public/FileSystem/StreamFile.aspx on top of StreamFile, which does the
' request work, since ProcessRequest only forwards to it. The constructor fills the shared string
' resource and file-dependency list once, guarded by __initialized. FrameworkInitialize later
' hands both to each instance and applies the page settings.
Imports System.Web
Imports Monitor.Web.Base


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class public_filesystem_streamfile_aspx
    Inherits StreamFile

    ''' <summary>
    ''' Shared by all instances, so once it is True, later constructors skip reloading the resource
    ''' and dependencies.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Public/FileSystem/StreamFile.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(0) As String
            dependencies(0) = "~/Public/FileSystem/StreamFile.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is counted in seconds, so this large value keeps long streamed responses
        ' from being ended by the request time limit.
        Server.ScriptTimeout = 30000000
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False means Page_ handlers are not wired to page events by name automatically.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.public_filesystem_streamfile_aspx)
        ' View state is always encrypted and scroll position is kept across postbacks, and culture
        ' is set during initialization.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 5381
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
