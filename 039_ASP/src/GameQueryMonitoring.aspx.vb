' Hosts the game query monitoring user control, which depends on the grid and record information
' controls, inside the master page's main placeholder. The first construction in each application
' domain caches the string resource and seven wrapped dependency paths in shared fields. Every
' instance then applies them in FrameworkInitialize, in this order: resource pointer, tree build,
' dependencies. The tree build sets page options and culture and registers a template that the
' master page runs to create the monitoring control.
Namespace ASP

    ''' <summary>
    ''' Implementing IReadOnlySessionState gives read-only session access, so requests from one
    ''' session are not serialized behind a session write lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gamequerymonitoring_aspx
        Inherits Global.Web.GameHosting.GameQueryMonitoring
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared between instances, so the dependency and resource setup happens once per
        ''' application domain.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the cached string resource and passes it to each instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/GameQueryMonitoring.aspx"
            If Not __initialized Then
                __stringResource = ReadStringResource()
                ' The upper bound 6 means seven paths, at indexes 0 through 6.
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/GameHosting/GameQueryMonitoring.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/GameQueryMonitoring.ascx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' In seconds, and ignored while debug compilation is on.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' CType throws if the active profile is some other type.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' False means Page_Load and similar methods are not hooked by name; the base class
                ' attaches them.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                ' An application object of another type makes this cast throw.
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameQueryMonitoring1() As interface_gamehosting_usercontrols_gamequerymonitoring_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gamequerymonitoring_ascx = New interface_gamehosting_usercontrols_gamequerymonitoring_ascx()
            ' Fills the base class field before the control is initialized, so code-behind can
            ' find it.
            GameQueryMonitoring1 = ctrl
            ' Builds the user control's own tree against the page before it joins the placeholder.
            ctrl.InitializeAsUserControl(Page)
            ctrl.ID = "GameQueryMonitoring1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim childControl As interface_gamehosting_usercontrols_gamequerymonitoring_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The literals keep the markup's line breaks and indentation around the control, in
            ' render order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            childControl = __BuildControlGameQueryMonitoring1()
            parser.AddParsedSubObject(childControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamequerymonitoring_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is set while the tree is built, before the base class's lifecycle handlers
            ' run.
            __ctrl.PageId = 26
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is set ahead of template registration, so the monitoring control is created
            ' under it.
            InitializeCulture()
            ' Registration only; the master page calls __BuildControlContent1 when it fills
            ' ContentPlaceHolderMain.
            AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Points the page at the shared string resource before any control is built.
            SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Adds the shared dependency paths to the response, so cached output is tied to those
            ' files.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed hash for this page's control layout, used by view state validation on
            ' postback.
            Return -654653569
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Defers entirely to the base page's request processing.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
