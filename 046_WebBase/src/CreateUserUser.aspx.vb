' Serves the create-user page on top of Web.Base.CreateUserUser by placing a single user-details
' control, set to new-user mode, into the master page's main placeholder. The constructor prepares
' shared data once per class. FrameworkInitialize, run by the base pipeline from ProcessRequest,
' then sets page options and registers the content before the master builds its placeholders.
' Because the class implements IReadOnlySessionState, the page gets read-only session access.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_base_createuseruser_aspx
    Inherits Web.Base.CreateUserUser
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Set by the first instance constructed; later instances skip the setup block and reuse the
    ''' shared fields.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/CreateUserUser.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' VB array bounds are inclusive, so (6) gives seven slots, 0 through 6, one for each
            ' listed path.
            Dim dependencies(6) As String
            dependencies(0) = "~/Interface/Base/CreateUserUser.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/UserDetails.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' False stops the framework from wiring Page_Load-style methods by name, so handlers
            ' must be attached explicitly.
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserDetails1() As interface_base_usercontrols_userdetails_ascx
        Dim control As interface_base_usercontrols_userdetails_ascx = New interface_base_usercontrols_userdetails_ascx()
        ' Assigned before initialization so the base class can reach the control through
        ' UserDetails1.
        UserDetails1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "UserDetails1"
        ' The one setting beyond the ID; it puts the shared details control into new-user mode on
        ' this page.
        control.NewUserMode = True
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim control As interface_base_usercontrols_userdetails_ascx = __BuildControlUserDetails1()
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createuseruser_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 14
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The master page instantiates this template inside its ContentPlaceHolderMain, so the
        ' name must match a placeholder in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must run before the tree is built, since it points this instance at the resource read
        ' once in the constructor.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed per page class; the framework mixes it into view state checks, so changing it
        ' makes view state posted from earlier responses fail.
        Return 1456420733
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
