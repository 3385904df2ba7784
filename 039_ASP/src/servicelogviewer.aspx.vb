' Produces the ServiceLogViewer page by hosting a ServiceLogViewer user control in Main.master's
' ContentPlaceHolderMain. A shared flag makes the first constructed instance read the string
' resource and wrap five dependency paths, and all later instances reuse that shared state. On
' each request ProcessRequest reaches FrameworkInitialize, which sets the string pointer, builds
' the tree with its content template and attaches the dependencies.
#Region " Imports "
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
#End Region

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_servicelogviewer_aspx
        Inherits Web.GameHosting.ServiceLogViewer
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared, so the setup block in the constructor runs only while this is still False.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceLogViewer.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 4 allocates five entries, 0 to 4; adding a path means raising the
                ' bound, or the assignment throws IndexOutOfRangeException.
                Dim dependencies(4) As String
                dependencies(0) = "~/Interface/GameHosting/ServiceLogViewer.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(4) = "~/Interface/GameHosting/UserControls/ServiceLogViewer.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Seconds, so about 347 days, reapplied on every construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType raises InvalidCastException for a profile of another type and returns
                ' Nothing for Nothing.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With this False, methods such as Page_Load are not bound by name and must be
                ' wired explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServiceLogViewer1() As interface_gamehosting_usercontrols_servicelogviewer_ascx
            Dim control As New interface_gamehosting_usercontrols_servicelogviewer_ascx()
            ServiceLogViewer1 = control
            ' Binds the control to this page before it gets its ID and joins the content
            ' container.
            control.InitializeAsUserControl(Me.Page)
            control.ID = "ServiceLogViewer1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userControl As interface_gamehosting_usercontrols_servicelogviewer_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Invoked through the template builder when the master fills the placeholder; the
            ' literals only add whitespace.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userControl = __BuildControlServiceLogViewer1()
            parser.AddParsedSubObject(userControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicelogviewer_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' The cast must succeed for PageId to be set, so the page has to derive from
            ' TCAdmin.SDK.Web.UI.Page.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 31
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' Registering a builder delegate postpones creating ServiceLogViewer1 until the master
            ' instantiates this content.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Base setup runs first, then the pointer to the resource the constructor already
            ' loaded.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns the same constant for every instance.
            Return 1245545161
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
