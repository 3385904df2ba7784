Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>
Public Class interface_base_userusers_aspx
    Inherits Web.Base.UserUsers
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Set last in the constructor's one-time block, after both shared fields below have been
    ''' assigned, and never reset afterwards.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds what ReadStringResource returned on first construction; FrameworkInitialize passes it
    ''' to SetStringResourcePointer with offset 0 for every instance.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Wrapped form of the six paths listed in the constructor, which FrameworkInitialize registers
    ''' on each new instance through AddWrappedFileDependencies.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        MyBase.New()
        ' This path is the same string as dependencies(0), so the page lists its own markup file
        ' among its dependencies.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserUsers.aspx"
        ' The shared fields are filled once per application domain by the first instance and
        ' reused by every later request. FrameworkInitialize reads them, so they must be set
        ' before it runs.
        If (interface_base_userusers_aspx.__initialized = False) Then
            interface_base_userusers_aspx.__stringResource = Me.ReadStringResource()
            ' The bound is the highest index, so dependencies(5) holds six paths. Adding a seventh
            ' file needs the bound raised to 6.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/UserUsers.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/Users.ascx"
            interface_base_userusers_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_base_userusers_aspx.__initialized = True
        End If
        ' This sits outside the one-time block, so every instance sets the timeout again, and the
        ' value is in seconds.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException if the context's profile is not a DefaultProfile.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not bound by name. They must be wired
    ''' with Handles or added explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' Like Profile, this is a checked cast that throws if the running application object
            ' is not global_asax.
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUsers1() As ASP.interface_base_usercontrols_users_ascx
        ' Users1 is assigned before InitializeAsUserControl and before the ID is set, so the field
        ' already refers to the control while it is tied to the page.
        Dim __ctrl As ASP.interface_base_usercontrols_users_ascx
        __ctrl = New ASP.interface_base_usercontrols_users_ascx()
        Me.Users1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "Users1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        ' Called through the template builder when ContentPlaceHolderMain is filled, and adds
        ' three children whose order fixes the rendered order: a line break and indent, the Users1
        ' control, then two line breaks.
        Dim usersControl As ASP.interface_base_usercontrols_users_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        usersControl = Me.__BuildControlUsers1()
        __parser.AddParsedSubObject(usersControl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_userusers_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 13
        ' Always encrypts view state for every request, whether or not any control asks for it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is set up before the content template is registered and before any child control
        ' is created.
        Me.InitializeCulture()
        ' The name must match a ContentPlaceHolder ID in Main.master, or the request fails when
        ' the master page is applied.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        ' The page itself receives only this trailing line break, because its visible content
        ' arrives through the ContentPlaceHolderMain template.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, then the string resource, then the control tree,
        ' then the file dependencies.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(interface_base_userusers_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(interface_base_userusers_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A constant, so every instance and request reports the same value.
        Return -987063068
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Passes the context straight to the base class with no added handling.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
