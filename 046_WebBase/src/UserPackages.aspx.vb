' Defines the ASP.NET page class for ~/Interface/Base/UserPackages.aspx over
' Web.Base.UserPackages. Construction sets the virtual path and, the first time only, loads the
' string resource and the list of six dependent files into shared fields. FrameworkInitialize then
' consumes those fields. It configures the page and Main.master and registers a
' ContentPlaceHolderMain template that builds the user packages control into UserPackages1. It
' also attaches the dependencies. Session state is exposed read-only.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_userpackages_aspx
    Inherits Web.Base.UserPackages
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Marks the shared one-time setup as done, so only the first instance reads the resource and
    ''' builds the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserPackages.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Upper bound 5 yields six entries, indexes 0 through 5.
            Dim dependencies As String() = New String(5) {}
            dependencies(0) = "~/Interface/Base/UserPackages.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/UserPackages.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' At 30,000,000 seconds, about 347 days, the timeout does not limit this page in practice.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' False means handlers are not bound automatically by name, Page_Load included.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' If the application object is some other type, the cast throws InvalidCastException.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUserPackages1() As interface_base_usercontrols_userpackages_ascx
        Dim userControl As interface_base_usercontrols_userpackages_ascx = New interface_base_usercontrols_userpackages_ascx()
        ' UserPackages1 receives the new control before it is tied to the page and named, so the
        ' field and the tree hold the same object.
        UserPackages1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "UserPackages1"
        Return userControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim userControl As interface_base_usercontrols_userpackages_ascx
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The content is assembled in markup order, with whitespace before the control and a line
        ' break after it.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlUserPackages1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_userpackages_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 35
        ' View state for this page is encrypted unconditionally.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture initialisation precedes template registration, so the template's controls are
        ' created under the selected culture.
        Me.InitializeCulture()
        ' Nothing is built yet. The master page invokes __BuildControlContent1 when it fills
        ' ContentPlaceHolderMain.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Refers to the resource loaded in the constructor, starting at offset 0. Construction
        ' always comes first.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' The dependency list is attached only once the tree exists.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' A constant ASP.NET uses for this page type, including in view state checks. A new value
        ' invalidates view state rendered under the old one.
        Return 1049829725
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Delegates to the base Page handler, which drives FrameworkInitialize and the rest of the
        ' life cycle.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
