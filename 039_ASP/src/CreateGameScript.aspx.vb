' Builds the page for creating a game script. The first constructed instance loads the shared
' string resource and the file dependency list; FrameworkInitialize then sets the resource
' pointer, builds the tree and registers those dependencies, in that order. The tree uses the main
' master page and fills ContentPlaceHolderMain through a template. That template creates the game
' script details control, which the inherited class reaches through GameScriptDetails1.
Namespace ASP
''' <summary>
''' The Create Game Script Page
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_creategamescript_aspx
    Inherits Global.Web.GameHosting.CreateGameScript
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' A per-type flag. The first instance sets it after caching the resource and the dependencies,
    ''' and every later instance reuses those cached values.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameScript.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Five slots, index 0 to 4: the page, its master page and three user controls. The
            ' bound must grow with the list.
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/GameHosting/CreateGameScript.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(4) = "~/Interface/GameHosting/UserControls/GameScriptDetails.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' In seconds, so 30000000 is roughly 347 days. It is applied on every construction, not
        ' only the first.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False turns off name-based wiring of page events, so handlers must be attached explicitly.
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
    Private Function __BuildControlGameScriptDetails1() As Global.ASP.interface_gamehosting_usercontrols_gamescriptdetails_ascx
        Dim __ctrl As New Global.ASP.interface_gamehosting_usercontrols_gamescriptdetails_ascx()
        ' Assigned to the inherited field so the base class logic can reach the control.
        ' InitializeAsUserControl must run before the control is added to the tree, so it belongs
        ' to this page's request.
        Me.GameScriptDetails1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GameScriptDetails1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim gameScriptDetails As Global.ASP.interface_gamehosting_usercontrols_gamescriptdetails_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        gameScriptDetails = Me.__BuildControlGameScriptDetails1()
        __parser.AddParsedSubObject(gameScriptDetails)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategamescript_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' The page identifier held by the inherited page class. It differs for each page in this
        ' group, for example 57 for map creation and 15 here.
        __ctrl.PageId = 15
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Registers a builder only. __BuildControlContent1 executes when the master page creates
        ' its content for ContentPlaceHolderMain.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Runs before __BuildControlTree, so the pointer is already in place when any part of the
        ' tree reads from the resource.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed per-type value the framework uses when validating posted view state. It should
        ' stay unchanged, or earlier rendered state will not be accepted.
        Return -623437194
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
