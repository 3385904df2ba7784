' Ties the page at ~/Public/ImportV1Users.aspx to its base class Monitor.Web.Base.ImportV1Users
' and sets page-wide options before any request logic runs. The constructor builds the page's
' file-dependency list once per process through two shared fields. FrameworkInitialize then
' applies the page settings and attaches that stored list to each instance. Requests go straight
' to the base class's processing.
Option Compare Binary
Option Strict On
Option Explicit On
Option Infer On

Namespace ASP
  <System.Runtime.CompilerServices.CompilerGlobalScope()>
  Public Class public_importv1users_aspx
    Inherits Monitor.Web.Base.ImportV1Users

    ''' <summary>
    ''' Shared flag, so only the first constructed instance fills __fileDependencies and later
    ''' instances reuse it.
    ''' </summary>
    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
      MyBase.New()
      Me.AppRelativeVirtualPath = "~/Public/ImportV1Users.aspx"
      If (public_importv1users_aspx.__initialized = False) Then
        Dim dependencies(0) As String
        dependencies(0) = "~/Public/ImportV1Users.aspx"
        public_importv1users_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
        public_importv1users_aspx.__initialized = True
      End If
      'Put Longer Timeout
      Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
      Get
        Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
      End Get
    End Property

    ''' <summary>
    ''' False turns off name-based wiring of page event handlers, so the base class must attach its
    ''' own.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
      Get
        Return False
      End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
      Get
        Return CType(Context.ApplicationInstance, ASP.global_asax)
      End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As public_importv1users_aspx)
      ' View state is encrypted for every request of this page, not only when a control asks for
      ' it.
      __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
      __ctrl.MaintainScrollPositionOnPostBack = True
      Me.InitializeCulture()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
      MyBase.FrameworkInitialize()
      ' Uses the list stored by the constructor, which always runs before this method.
      Me.__BuildControlTree(Me)
      Me.AddWrappedFileDependencies(public_importv1users_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
      Return 5381
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
      MyBase.ProcessRequest(context)
    End Sub

  End Class
End Namespace
