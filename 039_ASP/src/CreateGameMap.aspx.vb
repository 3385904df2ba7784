' Builds the page for creating a game map. The constructor records the page path and runs a
' one-time setup for the type: it loads the shared string resource and the list of files the page
' depends on. FrameworkInitialize then points the page at that resource, builds the control tree
' and registers the dependencies. The tree sets the master page and page options, and registers a
' content template for ContentPlaceHolderMain. When that template is instantiated, it places the
' game map details user control between two whitespace literals. The inherited class reaches that
' control through its GameMapDetails1 field.
Namespace ASP
''' <summary>
''' The Create Game Map Page
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_creategamemap_aspx
    Inherits Global.Web.GameHosting.CreateGameMap
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by all instances of this page type. It becomes True once the first constructor has
    ''' filled the two fields below, so later instances skip rereading the resource and rebuilding
    ''' the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameMap.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' An upper bound of 5 gives six slots, index 0 to 5, one per file. Adding a dependency
            ' means raising the bound as well.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/GameHosting/CreateGameMap.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/GameHosting/UserControls/GameMapDetails.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is measured in seconds, so 30000000 allows about 347 days per request. It
        ' sits outside the one-time block, so every construction assigns it.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not wired up by name, so the base class
    ''' has to attach its own handlers.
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
    Private Function __BuildControlGameMapDetails1() As Global.ASP.interface_gamehosting_usercontrols_gamemapdetails_ascx
        Dim __ctrl As New Global.ASP.interface_gamehosting_usercontrols_gamemapdetails_ascx()
        ' Stored in the inherited field before initialisation so the base class can use it.
        ' InitializeAsUserControl then binds the control to this page before it joins the tree.
        Me.GameMapDetails1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GameMapDetails1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim gameMapDetails As Global.ASP.interface_gamehosting_usercontrols_gamemapdetails_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        gameMapDetails = Me.__BuildControlGameMapDetails1()
        __parser.AddParsedSubObject(gameMapDetails)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategamemap_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 57
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Only registers the builder here. __BuildControlContent1 runs later, when the master page
        ' instantiates the template for that placeholder.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Sets the resource pointer at offset 0 before the tree is built, so any literal read from
        ' the resource finds this page's data.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed value identifying this page type, which the framework folds into view-state
        ' validation. Changing it would make state posted back by earlier renderings fail to
        ' validate.
        Return -2103452371
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
