' Places the game servers user control, together with the grid and toolbar controls it depends on,
' into the main placeholder of the shared master page. The constructor fixes the virtual path. The
' first instance in each application domain reads the string resource and six dependency paths
' into shared fields, and later instances reuse them. FrameworkInitialize sets the resource
' pointer, builds the tree and then attaches the dependencies. The tree build registers a content
' template that the master page later calls to create the servers control.
Namespace ASP

    ''' <summary>
    ''' Also implementing IReadOnlySessionState makes session access read-only here and avoids the
    ''' exclusive session lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gameservers_aspx
        Inherits Global.Web.GameHosting.GameServers
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Because it is Shared, only the first constructor runs the setup block.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the string resource read once and reused by every instance.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/GameServers.aspx"
            If Not __initialized Then
                __stringResource = ReadStringResource()
                ' The upper bound 5 gives six slots, indexes 0 to 5.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/GameServers.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameServers.ascx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The timeout is in seconds and only takes effect when debug compilation is off.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' The cast fails with InvalidCastException for any profile type other than
                ' DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' Name-based event wiring is off, so the base class must attach its handlers
                ' itself.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                ' Throws if the application instance is not a global_asax.
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameServers1() As interface_gamehosting_usercontrols_gameservers_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gameservers_ascx = New interface_gamehosting_usercontrols_gameservers_ascx()
            ' Filled before initialization, so the base class's field points to the live control.
            GameServers1 = ctrl
            ' Builds the user control's own tree before it is added to the placeholder.
            ctrl.InitializeAsUserControl(Page)
            ctrl.ID = "GameServers1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim childControl As interface_gamehosting_usercontrols_gameservers_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Whitespace literals around the control keep the markup layout, in render order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            childControl = __BuildControlGameServers1()
            parser.AddParsedSubObject(childControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gameservers_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is in place before the base class's Init and Load handlers run.
            __ctrl.PageId = 12
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is set before the template can create the servers control.
            InitializeCulture()
            ' The template is stored here and invoked later by the master page for
            ' ContentPlaceHolderMain.
            AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' A trailing line break from the markup, added to the page directly rather than to the
            ' placeholder.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer must come before the tree build creates controls.
            SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Ties the response to the shared dependency paths for output caching.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Constant hash for this page's control hierarchy, checked as part of view state
            ' validation.
            Return 1628588075
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Only forwards to the base page lifecycle.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
