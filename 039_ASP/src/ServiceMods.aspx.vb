' Builds the service mods page on Web.GameHosting.ServiceMods, hosting one ServiceMods user
' control. The first instance reads the string resource and a five-file dependency list into
' shared fields; later instances reuse them. FrameworkInitialize sets the resource pointer, builds
' the tree, then adds the dependencies. The tree sets page options, registers a template for the
' main placeholder that inserts ServiceMods1 through __BuildControlServiceMods1, and adds a
' trailing newline to the page.
Namespace ASP

    ''' <summary>
    ''' The page asks for session state through both interfaces, read-only via
    ''' IReadOnlySessionState.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_servicemods_aspx
        Inherits Global.Web.GameHosting.ServiceMods
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' The first constructor sets this to True after filling the shared fields, so that work is
        ''' not repeated.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceMods.aspx"
            If (__initialized = False) Then
                __stringResource = Me.ReadStringResource()
                ' Five entries, indices 0 through 4: page, master page and three user controls.
                Dim dependencies(4) As String
                dependencies(0) = "~/Interface/GameHosting/ServiceMods.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(4) = "~/Interface/GameHosting/UserControls/ServiceMods.ascx"
                ' Stored once in a shared field, then attached to every instance, so editing any
                ' listed file invalidates this page.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' At 30000000 seconds, roughly 347 days, the timeout never limits a normal request.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                ' The cast throws if the profile is not a DefaultProfile.
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False means handlers such as Page_Load are not bound by name; the base class
                ' must attach them.
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' The cast throws unless the application instance is a global_asax.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServiceMods1() As interface_gamehosting_usercontrols_servicemods_ascx
            Dim __ctrl As interface_gamehosting_usercontrols_servicemods_ascx = New interface_gamehosting_usercontrols_servicemods_ascx()
            ' Assigning the inherited ServiceMods1 member exposes the control to the base class
            ' code.
            Me.ServiceMods1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "ServiceMods1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __modsCtrl As interface_gamehosting_usercontrols_servicemods_ascx
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Whitespace before and a newline after keep the rendered output matching the markup
            ' layout.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            __modsCtrl = Me.__BuildControlServiceMods1()
            __parser.AddParsedSubObject(__modsCtrl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicemods_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' Needs the page to derive from TCAdmin.SDK.Web.UI.Page; this page is given PageId 44.
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 44
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' Registering stores the builder only; the master page calls __BuildControlContent1
            ' when it fills ContentPlaceHolderMain.
            Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Goes into the page's own controls, after the content template.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Set before __BuildControlTree so the resource exists before any control is built.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1273975963
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
