' Serves the page that creates a game custom variable by placing the matching details user control
' into the master page's main placeholder. The first construction in each application domain reads
' the page's string resource and wraps the six dependency paths into shared fields.
' FrameworkInitialize then, in this order, points the page at that resource, builds the tree and
' attaches the dependencies. The tree build registers a content template, and its builder creates
' the details control when the master page fills the placeholder.
Namespace ASP

    ''' <summary>
    ''' Also implementing IReadOnlySessionState gives this page read-only session access, without
    ''' holding the exclusive session lock during the request.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_creategamecustomvariable_aspx
        Inherits Global.Web.GameHosting.CreateGameCustomVariable
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Guards the one-time setup; because it is Shared, the first instance sets it and every
        ''' later instance sees it.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the string resource read once in the constructor, which each instance then
        ''' receives in FrameworkInitialize.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameCustomVariable.aspx"
            If Not __initialized Then
                __stringResource = ReadStringResource()
                ' A bound of 5 gives six entries, indexed 0 to 5; a seventh path needs the bound
                ' raised to 6.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/CreateGameCustomVariable.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameCustomVariableDetails.ascx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The value is in seconds and is assigned on every new instance, but ASP.NET honours
            ' it only when debug compilation is off.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' Any other profile type makes this cast fail with InvalidCastException.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' With auto events off, handlers are not bound by method name, so the base class
                ' wires them itself.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameCustomVariableDetails1() As interface_gamehosting_usercontrols_gamecustomvariabledetails_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gamecustomvariabledetails_ascx = New interface_gamehosting_usercontrols_gamecustomvariabledetails_ascx()
            ' The control is assigned to the base class field before initialization, so
            ' code-behind can use it once the tree is complete.
            GameCustomVariableDetails1 = ctrl
            ' This must come before the control is added to its parent, so the user control's own
            ' markup tree is already in place.
            ctrl.InitializeAsUserControl(Page)
            ctrl.ID = "GameCustomVariableDetails1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim childControl As interface_gamehosting_usercontrols_gamecustomvariabledetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The surrounding literals keep the markup's whitespace, and the details control
            ' renders between them.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            childControl = __BuildControlGameCustomVariableDetails1()
            parser.AddParsedSubObject(childControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategamecustomvariable_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is assigned while the tree is built, ahead of the base class's Init and Load
            ' handlers.
            __ctrl.PageId = 9
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is set before the content template exists, so the details control is created
            ' under it.
            InitializeCulture()
            AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' This is the whitespace that follows the content block in the markup; it is added to
            ' the page itself, not to the placeholder.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer is set before the tree build, so it is in place before any
            ' control is created.
            SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Attaches the shared dependency list to this response, so cached output depends on
            ' those files.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A constant hash for this page's control layout, used when view state posted back to
            ' the page is validated.
            Return 217006238
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request straight to the base page lifecycle.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
