' Sets up the service query status page on top of its base page type, hosting one status user
' control inside the main master page. On first construction it reads the string resource and
' wraps a six-file dependency list into shared fields used by all later instances.
' FrameworkInitialize then calls the base, attaches the resource, builds the control tree and
' registers the dependencies. The tree adds the status control to the master page's main
' placeholder between two plain line breaks, and adds no literal of its own to the page after the
' content template.
Imports System.Web
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_servicequerystatus_aspx
    Inherits Global.Web.GameHosting.ServiceQueryStatus
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Set once for the whole class; while it is False, a new instance fills the resource and
    ''' dependency fields.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceQueryStatus.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/GameHosting/ServiceQueryStatus.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/ServiceQueryStatus.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' 30000000 seconds, about 347 days, before the server stops a request on this page.
        Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Event handlers are not attached by method name on this page; the base type must wire them
    ''' itself.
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
    Private Function __BuildControlServiceQueryStatus1() As interface_gamehosting_usercontrols_servicequerystatus_ascx
        Dim userControl As interface_gamehosting_usercontrols_servicequerystatus_ascx = New interface_gamehosting_usercontrols_servicequerystatus_ascx()
        ' The same status control class is used in query tool mode on another page in this
        ' document; here QueryToolMode is left unset.
        Me.ServiceQueryStatus1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ServiceQueryStatus1"
        Return userControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim userControl As interface_gamehosting_usercontrols_servicequerystatus_ascx
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' Unlike the sibling pages, the leading literal is a bare line break with no indent before
        ' the control.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        userControl = Me.__BuildControlServiceQueryStatus1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicequerystatus_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' The base page type exposes PageId; this page sets it to 27.
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 27
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Registering the template is the last step here: no trailing literal is added to the
        ' page's own collection afterwards.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Attaches the resource that the constructor read into the shared field.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Registers the shared dependency list, so a change in any of the six listed files applies
        ' to this page.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 888374271
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
