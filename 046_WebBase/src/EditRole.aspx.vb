' Serves the role-editing page on top of Web.Base.EditRole by putting a single role-details
' control into the master page's main placeholder. The dependency list also registers the Grid,
' RecordInformation and Users controls, which this class does not build itself. The first
' constructor sets up the shared data once. FrameworkInitialize then builds the tree for each
' request in a fixed order.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_base_editrole_aspx
    Inherits Web.Base.EditRole
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/EditRole.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' (7) declares eight slots, 0 through 7, one for each path that follows.
            Dim dependencies(7) As String
            dependencies(0) = "~/Interface/Base/EditRole.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/RoleDetails.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(7) = "~/Interface/Base/UserControls/Users.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Disables name-based wiring of Page_Init, Page_Load and similar methods for this
            ' page.
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRoleDetails1() As interface_base_usercontrols_roledetails_ascx
        Dim control As interface_base_usercontrols_roledetails_ascx = New interface_base_usercontrols_roledetails_ascx()
        ' Set first so that RoleDetails1 refers to the same instance the content template adds.
        RoleDetails1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "RoleDetails1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The literal whitespace around the control reproduces the markup's line breaks and
        ' indentation in the rendered output.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim control As interface_base_usercontrols_roledetails_ascx = __BuildControlRoleDetails1()
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_editrole_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 7
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Registers a builder rather than controls; __BuildControlContent1 runs only when the
        ' master page instantiates the ContentPlaceHolderMain template.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first, then the string resource, the control tree and finally
        ' the dependencies; the tree depends on the resource pointer set just before it.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A stable type identifier used when view state is validated; keep it unchanged for this
        ' page.
        Return 1343729766
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
