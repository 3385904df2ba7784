' Serves ~/Interface/Base/TranslatePages.aspx on top of Web.Base.TranslatePages. The first
' construction caches a string resource and five file dependencies in shared fields.
' FrameworkInitialize selects Main.master, sets the page ID and view-state options, and then
' builds the content. The content is one TranslatePages user control inside
' ContentPlaceHolderMain. The control is also stored in an inherited field so the base class can
' work with it.
Imports Web.Base
Namespace Global.ASP
    ''' <summary>
    ''' This handler gets read-only session access, so it does not take the exclusive per-session
    ''' lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_base_translatepages_aspx
        Inherits Global.Web.Base.TranslatePages
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared by all instances: the flag stops the resource and dependency setup from running
        ''' more than once.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/TranslatePages.aspx"
            ' Skipped by every construction after the first, which reuse the cached fields.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' With an upper bound of 4 the array holds five paths, indices 0 to 4.
                Dim dependencies(4) As String
                dependencies(0) = "~/Interface/Base/TranslatePages.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TranslatePages.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, and 30,000,000 is roughly 347 days. It is set on each
            ' construction.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Casts the request profile to DefaultProfile. A different configured profile type causes
        ''' an InvalidCastException.
        ''' </summary>
        Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False stops Page_Load and similar methods from being bound by name, so the base class
        ''' wires its events.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Fails with a cast error if the application object is not global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTranslatePages1() As interface_base_usercontrols_translatepages_ascx
            Dim ctrl As interface_base_usercontrols_translatepages_ascx = New interface_base_usercontrols_translatepages_ascx()
            ' The inherited TranslatePages1 field gives the base class its reference to the
            ' control.
            Me.TranslatePages1 = ctrl
            ' The control is bound to this page before its ID is assigned.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TranslatePages1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim translatePages As interface_base_usercontrols_translatepages_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            translatePages = Me.__BuildControlTranslatePages1()
            parser.AddParsedSubObject(translatePages)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_translatepages_aspx)
            __ctrl.Title = ""
            ' Main.master is assigned during FrameworkInitialize, before PreInit, while the master
            ' page can still be set.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' The base-class PageId property receives 43 for this page.
            __ctrl.PageId = 43
            ' View state is always encrypted.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' ContentPlaceHolderMain must exist in Main.master, or the page fails when the master
            ' is applied.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Gives this instance the string resource read in the constructor.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Any change to the five listed files marks this page out of date.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' A fixed page-type identifier checked during view-state validation. Changing it rejects
        ''' view state posted before the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1636130928
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
