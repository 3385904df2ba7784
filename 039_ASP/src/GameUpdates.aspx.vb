' Sets up the game updates page on top of its base page type, hosting one updates user control
' inside the main master page. On first construction, the shared string resource and a six-file
' dependency list are prepared and then reused by later instances. Each instance's
' FrameworkInitialize calls the base first, attaches the shared resource, builds the control tree
' and registers the dependencies. The only content is the updates control, placed in the master
' page's main placeholder with whitespace literals around it.
Imports System.Web
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_gameupdates_aspx
    Inherits Global.Web.GameHosting.GameUpdates
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Class-wide flag: after the first constructor sets it, the resource read and the dependency
    ''' list build below do not run again.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameUpdates.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/GameHosting/GameUpdates.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/GameUpdates.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' The timeout is counted in seconds; 30000000 seconds is roughly 347 days per request.
        Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False stops ASP.NET from wiring page events by method name, so handlers must be
    ''' hooked up explicitly.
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
    Private Function __BuildControlGameUpdates1() As interface_gamehosting_usercontrols_gameupdates_ascx
        Dim userControl As interface_gamehosting_usercontrols_gameupdates_ascx = New interface_gamehosting_usercontrols_gameupdates_ascx()
        ' Assigning the base page's field first gives base-class code a reference to the same
        ' control instance that ends up in the tree.
        Me.GameUpdates1 = userControl
        ' Ties the control to the hosting page before its ID is set and before it is added to the
        ' placeholder.
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "GameUpdates1"
        Return userControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim userControl As interface_gamehosting_usercontrols_gameupdates_ascx
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' The indent literal, the control and the trailing line break are added in that order,
        ' which is also their render order.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlGameUpdates1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gameupdates_aspx)
        __ctrl.Title = ""
        ' ASP.NET accepts a master page only up to the PreInit stage, and FrameworkInitialize runs
        ' before that point.
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 46
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Nothing is built here yet: the builder is kept and called when Main.master creates its
        ' ContentPlaceHolderMain.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Uses the dependency object built once in the constructor, so every instance registers
        ' the same set of files.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1458956567
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
