' Builds the datacenters page on its base class. The constructor records the files the page
' depends on. FrameworkInitialize sets page options, queues the main content template and
' registers those files. The template later creates the one datacenters user control. The
' dependency list is built once and shared by every instance, and request handling is left to the
' base class.
Namespace ASP
    ''' <summary>
    ''' IReadOnlySessionState extends IRequiresSessionState, so each request gets read-only access
    ''' to session state rather than none.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_datacenters_aspx
        Inherits Global.Web.Base.Datacenters
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared flag: False until the first instance has built the dependency list, after which
        ''' every later instance skips that block.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the wrapped dependency object from GetWrappedFileDependencies, shared across
        ''' instances and passed to AddWrappedFileDependencies on every request.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/Datacenters.aspx"
            If (interface_base_datacenters_aspx.__initialized = False) Then
                Dim dependencies() As String
                ' VB array bounds are inclusive, so String(5) makes six slots, indexes 0 to 5, one
                ' per path below; adding a path needs a higher bound.
                dependencies = New String(5) {}
                dependencies(0) = "~/Interface/Base/Datacenters.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                ' The session information, grid and tab toolbar controls are never built in this
                ' class but are still listed, so a change to any of them counts as a change to
                ' this page.
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Datacenters.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                interface_base_datacenters_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                interface_base_datacenters_aspx.__initialized = True
            End If
            ' ScriptTimeout is in seconds: 30,000,000 / 86,400 is about 347 days, which in
            ' practice removes the time limit. It is set on every construction, not only the
            ' first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False turns off wiring Page_Load style handlers by their names, so the base class has to
        ''' attach its own handlers.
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlDatacenters1() As interface_base_usercontrols_datacenters_ascx
            Dim __ctrl As interface_base_usercontrols_datacenters_ascx
            __ctrl = New interface_base_usercontrols_datacenters_ascx()
            ' Assigned to the base class field before InitializeAsUserControl so base code can
            ' reach the control through Datacenters1.
            Me.Datacenters1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "Datacenters1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Runs only when the master page instantiates the ContentPlaceHolderMain template, not
        ''' inside FrameworkInitialize, so Datacenters1 stays Nothing until then.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As interface_base_usercontrols_datacenters_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __ctrl1 = Me.__BuildControlDatacenters1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_datacenters_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 32
            ' Always encrypts view state whether or not any control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' Base setup runs first, then the tree, so MasterPageFile and the content template are
            ' in place before the framework applies the master page later in the request.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            ' Ties the response to the shared file list, so a cached copy of the output is dropped
            ' when any listed file changes.
            Me.AddWrappedFileDependencies(interface_base_datacenters_aspx.__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant, different for each page class here, instead of computing a
            ' hash.
            Return 769782847
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Adds no per-request work; everything goes through the base Page pipeline.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
