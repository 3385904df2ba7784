' Connects the page at ~/Public/UpdateRemoteServers.aspx to Monitor.Web.Base.UpdateRemoteServers
' and makes it an asynchronous handler. The constructor sets a very long time limit and turns on
' AsyncMode. The first instance also stores a dependency list on the page file in shared fields,
' which FrameworkInitialize later attaches. The host can drive a request as a Begin/End pair
' through IHttpAsyncHandler, handing off to the page's async pipeline, or through the synchronous
' ProcessRequest, which defers to the base class.
Option Compare Binary
Option Strict On
Option Explicit On
Option Infer On

Namespace ASP
  <System.Runtime.CompilerServices.CompilerGlobalScope()>
  Public Class public_updateremoteservers_aspx
    Inherits Monitor.Web.Base.UpdateRemoteServers
    Implements System.Web.IHttpAsyncHandler

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
      MyBase.New()
      Me.AppRelativeVirtualPath = "~/Public/UpdateRemoteServers.aspx"
      ' The shared fields make this block run once per process, on the first constructed instance.
      If (public_updateremoteservers_aspx.__initialized = False) Then
        Dim dependencies(0) As String
        dependencies(0) = "~/Public/UpdateRemoteServers.aspx"
        public_updateremoteservers_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
        public_updateremoteservers_aspx.__initialized = True
      End If
      'Put Longer Timeout for updates
      Me.Server.ScriptTimeout = 30000000
      ' Required for the page's async pipeline used by BeginProcessRequest and EndProcessRequest
      ' below.
      Me.AsyncMode = True
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
      Get
        Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
      End Get
    End Property

    ''' <summary>
    ''' With automatic event wiring off, the base class has to hook its own handlers.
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
    Private Sub __BuildControlTree(ByVal __ctrl As public_updateremoteservers_aspx)
      ' Encrypts view state on every response from this page.
      __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
      __ctrl.MaintainScrollPositionOnPostBack = True
      Me.InitializeCulture()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
      MyBase.FrameworkInitialize()
      Me.__BuildControlTree(Me)
      Me.AddWrappedFileDependencies(public_updateremoteservers_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
      Return 5381
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overridable Function BeginProcessRequest(ByVal context As System.Web.HttpContext, ByVal cb As System.AsyncCallback, ByVal data As Object) As System.IAsyncResult Implements System.Web.IHttpAsyncHandler.BeginProcessRequest
      Return Me.AsyncPageBeginProcessRequest(context, cb, data)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overridable Sub EndProcessRequest(ByVal ar As System.IAsyncResult) Implements System.Web.IHttpAsyncHandler.EndProcessRequest
      Me.AsyncPageEndProcessRequest(ar)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
      MyBase.ProcessRequest(context)
    End Sub

  End Class
End Namespace
