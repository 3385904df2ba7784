' Builds the page for ~/billingapi.aspx on top of Web.GameHosting.billingapi with the same setup
' as the default page. The first constructor records the markup file, FrameworkInitialize sets
' page options and then registers that file, and ProcessRequest passes straight to the base class.
' Unlike the default page, it adds no controls, so its markup contributes no content.
Imports System.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class billingapi_aspx
    Inherits Web.GameHosting.billingapi
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/billingapi.aspx"
        If Not billingapi_aspx.__initialized Then
            Dim dependencies(0) As String
            dependencies(0) = "~/billingapi.aspx"
            billingapi_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            billingapi_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every construction, not only the first.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As billingapi_aspx)
        ' View state is always encrypted and scroll position is restored after postback. No child
        ' controls follow, so the control tree stays empty.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(billingapi_aspx.__fileDependencies)
    End Sub

    <DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 5381
    End Function

    <DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
