' Defines the ASP.NET page class for ~/Interface/Base/ResellerPackages.aspx, extending
' Web.Base.ResellerPackages. The constructor assigns the virtual path and, once per application
' domain, fills shared fields with the string resource and the six dependent files, among them the
' grid control. FrameworkInitialize later reads those fields: it sets the page options and
' Main.master, registers a ContentPlaceHolderMain template that creates the reseller packages
' control into ResellerPackages1, and adds the file dependencies. The marker interfaces request
' read-only session state.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_resellerpackages_aspx
    Inherits Web.Base.ResellerPackages
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' The first constructor call sets this after filling __stringResource and __fileDependencies,
    ''' and every later page instance skips that work.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/ResellerPackages.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' VB array bound 5: six slots for the six paths that follow.
            Dim dependencies As String() = New String(5) {}
            dependencies(0) = "~/Interface/Base/ResellerPackages.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/ResellerPackages.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Seconds, not milliseconds: 30,000,000 s comes to about 347 days, so long runs are not
        ' aborted.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' No automatic hookup of handlers by their names, such as Page_Load or Page_Init.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' CType raises InvalidCastException if Context.ApplicationInstance is not a
            ' global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlResellerPackages1() As interface_base_usercontrols_resellerpackages_ascx
        Dim userControl As interface_base_usercontrols_resellerpackages_ascx = New interface_base_usercontrols_resellerpackages_ascx()
        ' Assigning ResellerPackages1 before InitializeAsUserControl makes the field and the tree
        ' share one instance. The ID is set once the control belongs to the page.
        ResellerPackages1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ResellerPackages1"
        Return userControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim userControl As interface_base_usercontrols_resellerpackages_ascx
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Whitespace literals around the control keep the markup's layout in the rendered HTML.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlResellerPackages1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_resellerpackages_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 28
        ' Encryption is applied to this page's view state in every case.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' The culture hook runs ahead of template registration, so the culture is already set when
        ' the template's controls are made.
        Me.InitializeCulture()
        ' Registration only. The master page calls __BuildControlContent1 when it builds the
        ' placeholder.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Trailing line break after the content block, as in the markup.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Offset 0 into the resource loaded by the constructor. This depends on that load having
        ' happened, which construction guarantees.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Adds the shared dependency list to this request after the tree is built.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' This value is fixed for the page type and used in view state validation. Altering it
        ' breaks postbacks from pages rendered with the old value.
        Return -290349659
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
