' Hosts the game config file form builder user control in the main placeholder of the shared
' master page. The first instance in each application domain reads the string resource and wraps
' eight dependency paths, covering the form builder, form viewer and variable-selection controls
' the page relies on. Each later instance reuses them. During FrameworkInitialize, the resource
' pointer is set, then the tree is built, then the dependencies are attached. The master page runs
' the registered template, which calls __BuildControlContent1, which calls
' __BuildControlGameConfigFileFormBuilder1.
Namespace ASP

    ''' <summary>
    ''' Implementing IReadOnlySessionState alongside IRequiresSessionState loads the session for
    ''' reading only, so concurrent requests from one session are not serialized by a write lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gameconfigfileformbuilder_aspx
        Inherits Global.Web.GameHosting.GameConfigFileFormBuilder
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared, so the body of the If in the constructor runs once per application domain rather
        ''' than once per request.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the string resource loaded on first construction and reused by every instance.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/GameConfigFileFormBuilder.aspx"
            If Not __initialized Then
                __stringResource = ReadStringResource()
                ' A bound of 7 yields eight slots (0..7), one for each path assigned below.
                Dim dependencies(7) As String
                dependencies(0) = "~/Interface/GameHosting/GameConfigFileFormBuilder.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/DynamicForms/FormBuilder.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/ObjectSelection/Variables.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(7) = "~/Interface/GameHosting/UserControls/GameConfigFileFormBuilder.ascx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds; the limit is enforced only with debug
            ' compilation disabled.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' CType raises InvalidCastException if Context.Profile is not a DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' Disables automatic binding of Page_Load-style methods by name, so the base class
                ' must hook page events explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                ' Fails if the application instance is of a different type than global_asax.
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameConfigFileFormBuilder1() As interface_gamehosting_usercontrols_gameconfigfileformbuilder_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gameconfigfileformbuilder_ascx = New interface_gamehosting_usercontrols_gameconfigfileformbuilder_ascx()
            ' The field declared on the base class is filled first, so the code-behind can reach
            ' the control.
            GameConfigFileFormBuilder1 = ctrl
            ' Initializing against the page builds the user control's own children before the
            ' control enters the placeholder.
            ctrl.InitializeAsUserControl(Page)
            ctrl.ID = "GameConfigFileFormBuilder1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim childControl As interface_gamehosting_usercontrols_gameconfigfileformbuilder_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Whitespace literals before and after the control preserve the markup layout in
            ' render order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            childControl = __BuildControlGameConfigFileFormBuilder1()
            parser.AddParsedSubObject(childControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gameconfigfileformbuilder_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is set during tree construction, before any base class handler for Init or
            ' Load runs.
            __ctrl.PageId = 19
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is in place before the form builder control is created by the template.
            InitializeCulture()
            ' Only registers the builder; the master page calls __BuildControlContent1 when it
            ' fills ContentPlaceHolderMain.
            AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The string resource pointer must be set before __BuildControlTree creates controls.
            SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Attaches the shared dependency paths to the current response for output-cache
            ' invalidation.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed hash for this page's control hierarchy, mixed into view state validation on
            ' postback.
            Return -1601069214
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Does nothing beyond running the base page lifecycle.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
