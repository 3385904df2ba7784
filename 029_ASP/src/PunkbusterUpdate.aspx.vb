' Attaches the page at ~/Public/GameHosting/PunkbusterUpdate.aspx to its PunkbusterUpdate base
' class and sets up each instance before its request proceeds. On construction it records the
' virtual path, builds the shared dependency list if that has not yet happened, and extends the
' script timeout. FrameworkInitialize runs base setup, then page settings, then adds the cached
' dependencies. ProcessRequest forwards to the base page, whose lifecycle calls
' FrameworkInitialize once the constructor has run.
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.Profile
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    <CompilerGlobalScope()> _
    Public Class public_gamehosting_punkbusterupdate_aspx
        Inherits Global.Monitor.Web.GameHosting.PunkbusterUpdate

        ''' <summary>
        ''' Shared across instances; while False the next constructor builds __fileDependencies,
        ''' afterwards the stored list is reused.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()> _
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Public/GameHosting/PunkbusterUpdate.aspx"
            If Not __initialized Then
                Dim dependencies(0) As String
                dependencies(0) = "~/Public/GameHosting/PunkbusterUpdate.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' In seconds, 30000000 allows about 347 days (30000000 / 86400) per request; set on
            ' each new instance.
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
        ''' False means Page_Load and similar handlers are not hooked up by name, so the base class
        ''' must add them explicitly.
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
        Private Sub __BuildControlTree(ByVal __ctrl As public_gamehosting_punkbusterupdate_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' After a postback the browser returns to the scroll position it had when the form was
            ' submitted.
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
