' Sets up the page for a service's game tracker banners, hosting one banner user control inside
' the main master page. The first construction of the class reads the string resource and wraps a
' five-file dependency list, both kept in shared fields for later instances. FrameworkInitialize
' then runs per instance: base setup, resource pointer, control tree, dependency registration, in
' that order. The control tree puts the banner control into the master page's main placeholder,
' while request handling is left to the base page.
Imports System.Web
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_servicegametrackerbanners_aspx
    Inherits Global.Web.GameHosting.ServiceGameTrackerBanners
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' All three shared fields belong to the class, not the instance, so their values carry over
    ''' between requests served by new page instances.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceGameTrackerBanners.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Five entries (indices 0 to 4): this page, the master page and three user controls,
            ' the last of which is the banner control.
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/GameHosting/ServiceGameTrackerBanners.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(4) = "~/Interface/GameHosting/UserControls/ServiceGameTrackerBanners.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Value in seconds; 30000000 works out to about 347 days before a request is cut off.
        Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' With automatic wiring off, a method named Page_Load in the base type runs only if it is
    ''' attached to the event explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceGameTrackerBanners1() As interface_gamehosting_usercontrols_servicegametrackerbanners_ascx
        Dim userControl As interface_gamehosting_usercontrols_servicegametrackerbanners_ascx = New interface_gamehosting_usercontrols_servicegametrackerbanners_ascx()
        ' The base page's field and the placeholder end up holding the same control object created
        ' on the line above.
        Me.ServiceGameTrackerBanners1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ServiceGameTrackerBanners1"
        Return userControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim userControl As interface_gamehosting_usercontrols_servicegametrackerbanners_ascx
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' The literals around the control only add a line break and indent to the rendered markup;
        ' the control sits between them.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlServiceGameTrackerBanners1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicegametrackerbanners_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' PageId is a property of the base page type and is set to 37 for this page.
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 37
        ' Always forces view state to be encrypted for this page whether or not any control asks
        ' for it.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is set before the content template is registered and before any content control
        ' is created.
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The resource read in the constructor is attached here, before __BuildControlTree runs.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1366719183
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
