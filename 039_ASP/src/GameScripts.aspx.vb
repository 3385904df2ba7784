' Builds the page for managing game scripts, placing the game scripts user control in the main
' master page's content area. The first instance fills the shared string resource and a six-entry
' dependency list that includes the grid control. Each request then runs FrameworkInitialize,
' which sets the resource pointer, builds the tree and registers the dependencies. The inherited
' class works with the placed control through its GameScripts1 field.
Namespace ASP
''' <summary>
''' The Manage Game Scripts Page
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_gamescripts_aspx
    Inherits Global.Web.GameHosting.GameScripts
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Set once, by the first constructor, after __stringResource and __fileDependencies are
    ''' filled. Later instances take the cached values as they are.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameScripts.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Six slots, index 0 to 5. The grid user control is listed here because the game
            ' scripts control uses it, so a change to it invalidates this page too.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/GameHosting/GameScripts.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/GameScripts.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout counts seconds, so 30000000 is about 347 days. It is set on every
        ' instance.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' With False, events are not auto-wired from method names, and the base class must subscribe
    ''' its own handlers.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGameScripts1() As Global.ASP.interface_gamehosting_usercontrols_gamescripts_ascx
        Dim __ctrl As New Global.ASP.interface_gamehosting_usercontrols_gamescripts_ascx()
        ' Kept in the inherited field so the base class can configure the list.
        ' InitializeAsUserControl links the control to this page before it is parsed into the
        ' template.
        Me.GameScripts1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GameScripts1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim gameScriptsControl As Global.ASP.interface_gamehosting_usercontrols_gamescripts_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        gameScriptsControl = Me.__BuildControlGameScripts1()
        __parser.AddParsedSubObject(gameScriptsControl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamescripts_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' The identifier for this page in the inherited class, distinct from the creation pages'
        ' values.
        __ctrl.PageId = 14
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The content builder is only registered here. It runs when the master page instantiates
        ' ContentPlaceHolderMain, adding the control between whitespace literals.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Setting the pointer first ensures that any tree part reading from the resource uses this
        ' page's data.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed type hash that view-state validation depends on. Keep it constant, or posted
        ' state from earlier renders will fail to validate.
        Return 1403381192
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
