' Shows the voice servers user control in the main placeholder of the shared master page, with the
' control's VoiceServerList property switched on for this page. The first instance in each
' application domain stores the string resource and six wrapped dependency paths in shared fields.
' FrameworkInitialize applies the resource pointer, builds the tree and attaches the dependencies,
' in that order. The tree build registers a template that the master page calls, creating the
' control through __BuildControlVoiceServers1.
Namespace ASP

    ''' <summary>
    ''' IReadOnlySessionState limits the page to reading session state, and its requests skip the
    ''' exclusive session lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_uservoiceservers_aspx
        Inherits Global.Web.GameHosting.UserVoiceServers
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' A shared flag, so the one-time setup runs on first construction only.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the string resource read once and handed to each instance.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            AppRelativeVirtualPath = "~/Interface/GameHosting/UserVoiceServers.aspx"
            If Not __initialized Then
                __stringResource = ReadStringResource()
                ' A bound of 5 gives six entries, 0 through 5.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/UserVoiceServers.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/VoiceServers.ascx"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The value is in seconds and applies only when debug compilation is disabled.
            Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' Throws InvalidCastException for any profile type other than DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' Methods are not bound to page events by name, so the base class must subscribe
                ' them.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                ' The cast fails if the application object is not a global_asax.
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlVoiceServers1() As interface_gamehosting_usercontrols_voiceservers_ascx
            Dim ctrl As interface_gamehosting_usercontrols_voiceservers_ascx = New interface_gamehosting_usercontrols_voiceservers_ascx()
            ' Assigned before initialization, so the base class field points at this control.
            VoiceServers1 = ctrl
            ' Gives the user control its own child tree before it joins the placeholder.
            ctrl.InitializeAsUserControl(Page)
            ctrl.ID = "VoiceServers1"
            ' Set before the control is added to the placeholder, so the value is already in place
            ' when the control's Init and Load run.
            ctrl.VoiceServerList = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim childControl As interface_gamehosting_usercontrols_voiceservers_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The literals preserve the markup's whitespace on either side of the control.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            childControl = __BuildControlVoiceServers1()
            parser.AddParsedSubObject(childControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_uservoiceservers_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is set during tree construction, ahead of the base class's event handlers.
            __ctrl.PageId = 21
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is applied before the voice servers control can be created.
            InitializeCulture()
            ' The master page runs __BuildControlContent1 through this template when it fills
            ' ContentPlaceHolderMain.
            AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer is set before any control is built.
            SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Attaches the shared dependency paths to the response, so cached output is tied to
            ' those files.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed hash for this page's control layout, used when view state is validated on
            ' postback.
            Return -1458699137
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' The base class performs the entire request lifecycle.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
