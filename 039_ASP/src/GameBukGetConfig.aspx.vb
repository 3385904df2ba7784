' Defines the page class served at ~/Interface/GameHosting/GameBukGetConfig.aspx, which extends
' Web.GameHosting.GameBukGetConfig1 and shows one GameBukGetConfig user control inside the
' ContentPlaceHolderMain region of Main.master. The constructor does one-time setup for the whole
' type, guarded by a shared flag, and stores the string resource and the wrapped dependency list
' in shared fields. FrameworkInitialize then uses those fields: it points the page at the
' resource, builds the tree and registers the dependencies, so the constructor must run first. The
' user control is created through a content template instead of directly in the page tree.
Namespace ASP

    ''' <summary>
    ''' IReadOnlySessionState itself derives from IRequiresSessionState, so implementing it gives
    ''' this page read-only access to session state.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_gamehosting_gamebukgetconfig_aspx
        Inherits Global.Web.GameHosting.GameBukGetConfig1
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Set to True after the first instance fills the two shared fields below, and never reset,
        ''' so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Result of ReadStringResource, shared by all instances and passed to
        ''' SetStringResourcePointer in FrameworkInitialize.
        ''' </summary>
        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameBukGetConfig.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String
                ' New String(4) gives an upper bound of 4, so the array has five slots, indices 0
                ' to 4, one for each path below.
                dependencies = New String(4) {}
                dependencies(0) = "~/Interface/GameHosting/GameBukGetConfig.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(4) = "~/Interface/GameHosting/UserControls/GameBukGetConfig.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30000000 is about 347 days (30000000 / 86400 ≈
            ' 347.2). It sits outside the one-time block and is set on every construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException if Context.Profile is some other profile type.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False turns off wiring of Page_Load-style methods by name, so the base class has
                ' to attach its own handlers.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlGameBukGetConfig1() As Global.ASP.interface_gamehosting_usercontrols_gamebukgetconfig_ascx
            Dim __ctrl As Global.ASP.interface_gamehosting_usercontrols_gamebukgetconfig_ascx
            __ctrl = New Global.ASP.interface_gamehosting_usercontrols_gamebukgetconfig_ascx()
            ' Storing the new control in the inherited GameBukGetConfig1 field lets base-class
            ' code reach it.
            Me.GameBukGetConfig1 = __ctrl
            ' Binds the control to this page before its ID is set and before it is added to a
            ' parent.
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "GameBukGetConfig1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __userControl As Global.ASP.interface_gamehosting_usercontrols_gamebukgetconfig_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Children render in the order they are added: leading whitespace, the user control,
            ' then a line break.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __userControl = Me.__BuildControlGameBukGetConfig1()
            __parser.AddParsedSubObject(__userControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamebukgetconfig_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 69
            ' View state is encrypted whether or not any control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The key must match a placeholder ID in Main.master. __BuildControlContent1 runs only
            ' when the master instantiates this template into that placeholder.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Depends on __stringResource, which the constructor filled before this method runs.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1288988932
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
