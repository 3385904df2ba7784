' Displays the GameFileSystemPermissions page, which hosts a GameFileSystemPermissions user
' control inside Main.master. Construction does the shared one-time work: it reads the string
' resource and wraps eight dependency paths, and it guards that work with a shared flag. Each
' request then runs FrameworkInitialize, which builds the tree around a content template for
' ContentPlaceHolderMain and attaches the wrapped dependencies. The user control is built lazily,
' inside that template.
#Region " Imports "
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
#End Region

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gamefilesystempermissions_aspx
        Inherits Web.GameHosting.GameFileSystemPermissions
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared across all instances, so it stays True once the first constructor has finished
        ''' the setup block.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Loaded once by the constructor and handed to SetStringResourcePointer on every
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameFileSystemPermissions.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Declaring bound 7 gives eight elements, indices 0 to 7, which matches the eight
                ' assignments that follow.
                Dim dependencies(7) As String
                dependencies(0) = "~/Interface/GameHosting/GameFileSystemPermissions.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/VirtualFileSystem.ascx"
                dependencies(7) = "~/Interface/GameHosting/UserControls/GameFileSystemPermissions.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds; 30000000 works out to about 347 days per
            ' request.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' The CType cast fails with InvalidCastException when the profile has a different
                ' type; a Nothing profile comes back as Nothing.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False disables name-based event wiring, so a Page_Load-style method would not
                ' run on its own.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameFileSystemPermissions1() As interface_gamehosting_usercontrols_gamefilesystempermissions_ascx
            Dim control As New interface_gamehosting_usercontrols_gamefilesystempermissions_ascx()
            GameFileSystemPermissions1 = control
            ' Ties the control to this page before it receives its ID and is added to the
            ' container.
            control.InitializeAsUserControl(Me.Page)
            control.ID = "GameFileSystemPermissions1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userControl As interface_gamehosting_usercontrols_gamefilesystempermissions_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Called through the template when the master fills ContentPlaceHolderMain; the
            ' literals around the control are whitespace only.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userControl = __BuildControlGameFileSystemPermissions1()
            parser.AddParsedSubObject(userControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamefilesystempermissions_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' Setting PageId goes through a cast to TCAdmin.SDK.Web.UI.Page, which throws if the
            ' page does not derive from it.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 20
            ' View state is encrypted on every response in this mode, not only when a control asks
            ' for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' This newline goes under the page itself, outside the content template.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            ' The tree is built after the string pointer is set and before the dependencies are
            ' attached.
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed value, identical for every instance of this page.
            Return -1560583311
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
