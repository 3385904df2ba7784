' Builds the page for creating a TeamSpeak server on top of Web.GameHosting.CreateTeamSpeakServer.
' The constructor records the virtual path and, only for the first instance, fills the shared
' file-dependency list. FrameworkInitialize then runs __BuildControlTree, which sets page options
' and registers a template for the master page's main placeholder. When that template is
' instantiated, it calls __BuildControlContent1, which gets the details user control from
' __BuildControlTeamSpeakServerDetails and places it between whitespace literals. The shared
' dependency object must already exist when FrameworkInitialize attaches it to each instance.
Namespace ASP

    ''' <summary>
    ''' Implementing both session interfaces gives the page session state, and IReadOnlySessionState
    ''' asks for read-only access to it.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_createteamspeakserver_aspx
        Inherits Global.Web.GameHosting.CreateTeamSpeakServer
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared by all instances of this class. It stays False until the first constructor has
        ''' filled __fileDependencies; later instances skip that block and reuse the stored object.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateTeamSpeakServer.aspx"
            If (__initialized = False) Then
                ' dependencies(8) declares nine slots, indices 0 through 8, one per listed file,
                ' so adding a file means raising the upper bound as well.
                Dim dependencies(8) As String
                dependencies(0) = "~/Interface/GameHosting/CreateTeamSpeakServer.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/GameHosting/UserControls/TeamSpeakServerDetails.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(7) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
                dependencies(8) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
                ' The wrapped list is kept in the shared field and attached to every instance by
                ' FrameworkInitialize, so a change to any listed file marks this page as out of
                ' date.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds: 30000000 / 86400 is about 347 days, so in practice a
            ' long-running request is never cut off.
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
                ' The cast throws InvalidCastException if the configured profile is not a
                ' DefaultProfile.
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False turns off wiring handlers such as Page_Load by name, so the base
                ' class must hook up its events explicitly.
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
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTeamSpeakServerDetails() As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx
            Dim __ctrl As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx = New interface_gamehosting_usercontrols_teamspeakserverdetails_ascx()
            ' The field is set before the control is returned, so the base class can reach it
            ' through its typed member; InitializeAsUserControl ties it to this page before the ID
            ' is set.
            Me.TeamSpeakServerDetails = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TeamSpeakServerDetails"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __detailsCtrl As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' The literals reproduce the markup's whitespace around the control, and the order of
            ' the AddParsedSubObject calls is the render order.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            __detailsCtrl = Me.__BuildControlTeamSpeakServerDetails()
            __parser.AddParsedSubObject(__detailsCtrl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_createteamspeakserver_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' The cast fails at run time unless the base class chain includes
            ' TCAdmin.SDK.Web.UI.Page; PageId is set here, before any lifecycle event runs.
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 17
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The delegate is not run here. The master page later instantiates the template into
            ' ContentPlaceHolderMain, so this name must match a placeholder ID in Main.master.
            Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base class initializes first, then the tree is built, then dependencies are
            ' attached; MasterPageFile has to be set this early, before PreInit ends.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant rather than computing a value at run time.
            Return -1963757037
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
