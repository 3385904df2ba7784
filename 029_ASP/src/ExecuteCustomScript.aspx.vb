' Binds the page at ~/Public/GameHosting/ExecuteCustomScript.aspx to its ExecuteCustomScript base
' class and prepares each instance before its request runs. The constructor records the virtual
' path, builds the file dependency list once into shared fields, and raises the script timeout.
' FrameworkInitialize then applies view state, scroll and culture settings and attaches the cached
' list. ProcessRequest hands straight to the base page, whose lifecycle calls FrameworkInitialize
' after construction, so the shared fields are filled by then.
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.Profile
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    <CompilerGlobalScope()> _
    Public Class public_gamehosting_executecustomscript_aspx
        Inherits Global.Monitor.Web.GameHosting.ExecuteCustomScript

        ''' <summary>
        ''' Shared by all instances: the dependency list is built while this is False and reused
        ''' once it is True.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()> _
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Public/GameHosting/ExecuteCustomScript.aspx"
            If Not __initialized Then
                Dim dependencies(0) As String
                dependencies(0) = "~/Public/GameHosting/ExecuteCustomScript.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout counts seconds, so 30000000 allows about 347 days (30000000 / 86400);
            ' it is set again on every instance, not only the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As DefaultProfile
            Get
                Return CType(Me.Context.Profile, DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' With False, handlers such as Page_Load are not bound by their names, so the base class
        ''' must attach its own event handlers.
        ''' </summary>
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
        Private Sub __BuildControlTree(ByVal __ctrl As public_gamehosting_executecustomscript_aspx)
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
