' Defines the page class at ~/Interface/GameHosting/GameTrackerDotComConfig.aspx, extending
' Web.GameHosting.GameTrackerDotComConfig and rendering a GameTrackerDotComConfig user control in
' the ContentPlaceHolderMain region of Main.master. Setup follows a fixed order. The constructor
' fills shared resource and dependency fields once per type, and FrameworkInitialize reads them
' while building the tree. The content template defers creating the user control until the master
' page instantiates the placeholder.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_gamehosting_gametrackerdotcomconfig_aspx
        Inherits Global.Web.GameHosting.GameTrackerDotComConfig
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Guards the one-time block in the constructor. Once True, the shared fields below are
        ''' reused as they are.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Loaded once by ReadStringResource and shared by every instance.
        ''' </summary>
        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameTrackerDotComConfig.aspx"
            ' Only the first instance reads the resource and wraps the paths. Every later instance
            ' skips straight to the timeout assignment.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String
                ' Six entries, indices 0 to 5. RecordInformation.ascx appears here and in none of
                ' the other pages in this document.
                dependencies = New String(5) {}
                dependencies(0) = "~/Interface/GameHosting/GameTrackerDotComConfig.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameTrackerDotComConfig.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The value is in seconds: 30000000 / 86400 ≈ 347 days. It is set per instance, not
            ' per type.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Throws InvalidCastException if the context carries a profile that is not a
                ' DefaultProfile.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With this False, methods such as Page_Load are not bound by name and must be
                ' hooked up in the base class.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlGameTrackerDotComConfig1() As Global.ASP.interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx
            Dim __ctrl As Global.ASP.interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx
            __ctrl = New Global.ASP.interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx()
            ' Sets the inherited GameTrackerDotComConfig1 field so the base class can work with
            ' the control.
            Me.GameTrackerDotComConfig1 = __ctrl
            ' Attaches the control to this page before it gets an ID or a parent.
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "GameTrackerDotComConfig1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __userControl As Global.ASP.interface_gamehosting_usercontrols_gametrackerdotcomconfig_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Order matters for output: whitespace, the control, then a line break.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __userControl = Me.__BuildControlGameTrackerDotComConfig1()
            __parser.AddParsedSubObject(__userControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gametrackerdotcomconfig_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 36
            ' Forces encryption of the page's view state regardless of what controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Called after the page properties are assigned and before the content template is
            ' registered.
            Me.InitializeCulture()
            ' The placeholder name must exist in Main.master for the template, and with it the
            ' user control, to appear.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Uses the shared resource the constructor loaded, so this must not run before
            ' construction completes.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the shared wrapped paths built in the constructor on this instance.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 52480058
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
