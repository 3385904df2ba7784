Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

Namespace ASP
''' <summary>
''' Page for ~/Stats.aspx, built on Monitor.Web.Base.Stats.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class stats_aspx
    Inherits Monitor.Web.Base.Stats

    ''' <summary>
    ''' Shared by every instance; set once the dependency list is built so later instances skip
    ''' building it again.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Filled by the constructor and passed to AddWrappedFileDependencies in FrameworkInitialize,
    ''' so it must be set before that method runs.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Stats.aspx"
        ' Only the first instance fills the shared dependency list.
        If Not __initialized Then
            ' The page lists only its own file as a dependency, so the array holds a single
            ' element.
            Dim dependencies(0) As String
            dependencies(0) = "~/Stats.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Same limit as the start page, about 347 days in seconds.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException if the configured profile is not a DefaultProfile.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Handlers are not wired up by name and must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' This cast likewise needs the running application object to be a global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As stats_aspx)
        ' View state is encrypted on every request, whatever individual controls ask for.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is set here, during FrameworkInitialize, before any later page events run.
        Me.InitializeCulture()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The tree is built only after base initialization, and dependencies are attached last.
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' Every instance returns this same fixed value.
        Return 5381
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
