' Builds the TeamSpeak-server editing page on Web.GameHosting.EditTeamSpeakServer. Shared state is
' filled once, by the first constructor: the page's string resource and a nine-file dependency
' list. FrameworkInitialize uses that state for every instance, registering the resource, building
' the tree and attaching the dependencies, in that order. __BuildControlTree sets page options and
' registers a content template that puts the TeamSpeakServerDetails1 user control into the main
' placeholder; it then appends a trailing newline literal directly to the page.
Namespace ASP

    ''' <summary>
    ''' Both session interfaces are implemented, so the page receives session state with read-only
    ''' access requested.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_editteamspeakserver_aspx
        Inherits Global.Web.GameHosting.EditTeamSpeakServer
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' False until the first constructor finishes the shared setup; it is never reset, so the
        ''' setup runs once per application domain.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the string resource read once and shared by all instances of this page.
        ''' </summary>
        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/EditTeamSpeakServer.aspx"
            If (__initialized = False) Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 8 gives nine entries. Here the page's own file sits at index 6
                ' rather than 0, and the position in the array has no effect on which files are
                ' watched.
                Dim dependencies(8) As String
                dependencies(0) = "~/App_Themes_Code/Default/Main.master"
                dependencies(1) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(2) = "~/Interface/GameHosting/UserControls/TeamSpeakServerDetails.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/EditTeamSpeakServer.aspx"
                dependencies(7) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
                dependencies(8) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
                ' Any change to one of these nine files makes the framework treat this page as out
                ' of date.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The value is in seconds; 30000000 s is about 347 days, so long operations are not
            ' stopped by the request timeout.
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
                ' The cast fails with InvalidCastException if the profile provider yields another
                ' type.
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False disables name-based wiring of page events, so the base class must
                ' subscribe to them explicitly.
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
                ' Requires the running HttpApplication to be the global_asax type, or the cast
                ' throws.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTeamSpeakServerDetails1() As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx
            Dim __ctrl As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx = New interface_gamehosting_usercontrols_teamspeakserverdetails_ascx()
            ' Setting the inherited TeamSpeakServerDetails1 field gives the base class a typed
            ' reference before the control is added to any container.
            Me.TeamSpeakServerDetails1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TeamSpeakServerDetails1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __detailsCtrl As interface_gamehosting_usercontrols_teamspeakserverdetails_ascx
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Literal, control, literal: this order is kept when the placeholder renders.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            __detailsCtrl = Me.__BuildControlTeamSpeakServerDetails1()
            __parser.AddParsedSubObject(__detailsCtrl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_editteamspeakserver_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' Throws unless the page derives from TCAdmin.SDK.Web.UI.Page; PageId is 18 for this
            ' class.
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 18
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The template runs later, when the master page instantiates it into
            ' ContentPlaceHolderMain.
            Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' This newline goes into the page's own child collection, not into the placeholder's
            ' template.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Offset 0 into the shared resource; it is set before the tree is built so controls
            ' created afterwards can use it.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1594293233
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
