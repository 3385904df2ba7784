' Serves the language-creation page at ~/Interface/Base/CreateLanguage.aspx by extending
' Web.Base.CreateLanguage with the page's markup and settings. The constructor fills three shared
' fields once per process. Every instance then runs FrameworkInitialize, which sets the page
' options, builds the control tree and registers the file dependencies, in that order. The only
' visible content is one LanguageDetails user control, placed in the ContentPlaceHolderMain slot
' of Main.master.
Imports Web.Base
Namespace Global.ASP
    ''' <summary>
    ''' IReadOnlySessionState gives this page read-only session access, so parallel requests from
    ''' one session do not wait on the exclusive session lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_base_createlanguage_aspx
        Inherits Global.Web.Base.CreateLanguage
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' These shared fields are set by the first instance and reused by every later request: a
        ''' guard flag, the string resource, and the wrapped dependency list.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Only the first construction fills the shared fields. Later instances see __initialized
        ''' as True and skip that work.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/CreateLanguage.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A VB upper bound of 4 allocates five slots, indices 0 to 4, one for each file
                ' below. Adding a file means raising this bound.
                Dim dependencies(4) As String
                dependencies(0) = "~/Interface/Base/CreateLanguage.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/LanguageDetails.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30,000,000 is about 347 days. It is set on
            ' every construction, outside the one-time block.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Casts the request's profile to DefaultProfile. If a different profile type is
        ''' configured, this throws InvalidCastException.
        ''' </summary>
        Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False means handlers such as Page_Load are not bound by their names, so the base class
        ''' has to attach its own handlers.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The cast throws if the running application object is not a global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLanguageDetails1() As interface_base_usercontrols_languagedetails_ascx
            Dim ctrl As interface_base_usercontrols_languagedetails_ascx = New interface_base_usercontrols_languagedetails_ascx()
            ' Storing the control in the inherited field lets base-class code reach it by name.
            Me.LanguageDetails1 = ctrl
            ' The control is tied to this page before it gets its ID and before it joins the tree.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "LanguageDetails1"
            Return ctrl
        End Function

        ''' <summary>
        ''' This is the template body for ContentPlaceHolderMain. The literals keep the markup's
        ''' whitespace around the control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim languageDetails As interface_base_usercontrols_languagedetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            languageDetails = Me.__BuildControlLanguageDetails1()
            parser.AddParsedSubObject(languageDetails)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createlanguage_aspx)
            __ctrl.Title = ""
            ' MasterPageFile can only be set up to PreInit. FrameworkInitialize runs before that,
            ' so setting it here is allowed.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 46
            ' With Always, view state is encrypted whether or not any control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The string must match a ContentPlaceHolder ID in Main.master, or the page fails when
            ' the master is applied.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Attaches the string resource that the constructor read once to this instance.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the five files so that a change to any of them marks this page as out of
            ' date.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' This fixed value identifies the page type and is used when validating view state.
        ''' Changing it rejects view state posted from pages rendered earlier.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -2144587727
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
