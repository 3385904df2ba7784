' Builds the page that shows the game config file details user control inside the main placeholder
' of the shared master page. The constructor sets the virtual path. The first instance in each
' application domain also fills the shared dependency list. FrameworkInitialize then builds the
' control tree, which sets page options, applies culture and registers a content template. When
' the master page fills its placeholder, that template calls __BuildControlContent1, which creates
' the details control through __BuildControlGameConfigFileDetails1. The base page class handles
' the rest of the request.
Namespace ASP

    ''' <summary>
    ''' Because the page also implements IReadOnlySessionState, it can read session state but not
    ''' write it, and its requests do not take the exclusive session lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_creategameconfigfile_aspx
        Inherits Global.Web.GameHosting.CreateGameConfigFile
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' This flag is shared by all instances, so only the first constructor builds the
        ''' dependency list and later ones skip that block.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped dependency paths and is shared, so every request reuses the same
        ''' object in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameConfigFile.aspx"
            If Not __initialized Then
                ' A VB array bound of 6 gives seven slots, indexes 0 through 6, so adding a
                ' dependency means raising the bound as well as assigning the new index.
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/GameHosting/CreateGameConfigFile.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/Variables.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/GameConfigFileDetails.ascx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds and applies to the current request; ASP.NET
            ' enforces it only when debug compilation is off.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException if the configured profile is not a
                ' DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' Returning False turns off name-based wiring of handlers such as Page_Load, so
                ' the base class has to attach its own handlers.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                ' This cast throws if the running application object is not of the global_asax
                ' type.
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameConfigFileDetails1() As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx = New interface_gamehosting_usercontrols_gameconfigfiledetails_ascx()
            ' The new control is stored in the field the base class reads, so code-behind can
            ' reach it once the tree exists.
            GameConfigFileDetails1 = ctrl
            ' This ties the control to the page and builds its own markup tree, and it has to
            ' happen before the control is added to the placeholder.
            ctrl.InitializeAsUserControl(Page)
            ctrl.ID = "GameConfigFileDetails1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim childControl As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The whitespace literals reproduce the markup layout, and the order of the
            ' AddParsedSubObject calls is the order in which the children render.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            childControl = __BuildControlGameConfigFileDetails1()
            parser.AddParsedSubObject(childControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategameconfigfile_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is set during the tree build, which runs before any Init or Load handler in
            ' the base class.
            __ctrl.PageId = 6
            ' View state is encrypted regardless of what any control requests.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is applied before the template is registered, so the details control is
            ' created under that culture.
            InitializeCulture()
            ' The template is only stored here; the master page calls __BuildControlContent1
            ' later, when it fills ContentPlaceHolderMain.
            AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first, so the tree is built on a fully prepared page.
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            ' Attaches the shared dependency paths to the current response, which ties cached
            ' output for this page to those files.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed hash that identifies this page's control hierarchy; the framework mixes it
            ' into view state validation on postback.
            Return 1499324109
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Leaves the whole page lifecycle (init, load, postback events and render) to the base
            ' class.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
