' Sets up the TeamSpeakServers page, which places one TeamSpeakServers user control into
' Main.master's ContentPlaceHolderMain. The first instance constructed fills shared fields with
' the string resource and the six wrapped dependency paths, and a shared flag stops later
' instances from repeating that work. Each request passes through ProcessRequest into
' FrameworkInitialize, which uses the shared fields to set the string pointer, build the tree and
' attach the dependencies.
#Region " Imports "
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
#End Region

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_teamspeakservers_aspx
        Inherits Web.GameHosting.TeamSpeakServers
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped once in the constructor, then attached to every instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/TeamSpeakServers.aspx"
            ' Because __initialized is shared, this block runs for the first instance only.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Bound 5 gives six elements, indices 0 through 5, matching the six assignments
                ' below.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/TeamSpeakServers.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/TeamSpeakServers.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The timeout is in seconds: 30000000 is about 347 days, applied to every instance.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Throws InvalidCastException if the profile has another type; Nothing stays
                ' Nothing.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False turns off name-based event binding, so Page_Load-style methods need
                ' explicit wiring.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTeamSpeakServer1() As interface_gamehosting_usercontrols_teamspeakservers_ascx
            Dim control As New interface_gamehosting_usercontrols_teamspeakservers_ascx()
            ' The member name TeamSpeakServer1 and the ID set below must stay in step with each
            ' other, since page code reaches the control through the field.
            TeamSpeakServer1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "TeamSpeakServer1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userControl As interface_gamehosting_usercontrols_teamspeakservers_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Runs when the master instantiates ContentPlaceHolderMain; the literals around the
            ' control are whitespace only.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userControl = __BuildControlTeamSpeakServer1()
            parser.AddParsedSubObject(userControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_teamspeakservers_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is set through a cast to TCAdmin.SDK.Web.UI.Page, which throws if this page
            ' does not derive from it.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 4
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The content is built later, when the master instantiates this template, not during
            ' this call.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Uses the resource read in the constructor, which has always run before this point.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed constant, so every instance returns the same value.
            Return -1514132786
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
