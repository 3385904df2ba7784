' Serves the mass e-mail page on top of Web.Base.MassEmail, hosting one mass-email user control
' inside the main placeholder of Main.master. The first constructor call reads the string resource
' and wraps the dependency list into shared fields. Every instance then applies them in
' FrameworkInitialize when ProcessRequest starts the page life cycle. Session state is available
' to the page read-only.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_base_massemail_aspx
    Inherits Web.Base.MassEmail
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' False until the first instance has filled __stringResource and __fileDependencies.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/MassEmail.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' (4) yields five elements, 0 to 4, so adding a path also means raising the bound.
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/Base/MassEmail.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/MassEmail.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMassEmail1() As interface_base_usercontrols_massemail_ascx
        Dim control As interface_base_usercontrols_massemail_ascx = New interface_base_usercontrols_massemail_ascx()
        ' Keeps the MassEmail1 field pointing at the instance placed in the page.
        MassEmail1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "MassEmail1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The two line breaks before and after the control keep the blank lines that surround it
        ' in the markup.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    "))
        Dim control As interface_base_usercontrols_massemail_ascx = __BuildControlMassEmail1()
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_massemail_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' Set on every build of the tree, before culture initialization and content registration.
        CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 71
        ' View state for this page is encrypted in every response.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A per-class constant the framework uses to tie view state to this page type; keep it
        ' unchanged.
        Return -1078003197
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Adds no extra work; the base ProcessRequest drives initialization and rendering.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
