' Serves ~/Interface/GameHosting/GameConfigFiles.aspx on top of Web.GameHosting.GameConfigFiles,
' putting one GameConfigFiles user control in the master page's ContentPlaceHolderMain. Shared
' fields, filled once by the first constructor, carry the string resource and a six-file
' dependency list into every instance's FrameworkInitialize. That method attaches the resource,
' builds the tree, adds a trailing literal and registers the dependencies.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_gameconfigfiles_aspx
        Inherits Web.GameHosting.GameConfigFiles
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameConfigFiles.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 5, so six entries; Grid.ascx is listed although this class never
                ' builds a grid itself.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/GameConfigFiles.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameConfigFiles.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds; 30,000,000 is about 347 days, set on each construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False: events are not bound by method name, so handlers need explicit wiring.
                Return False
            End Get
        End Property

        Protected Overloads ReadOnly Property ApplicationInstance() As Global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlGameConfigFiles1() As interface_gamehosting_usercontrols_gameconfigfiles_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gameconfigfiles_ascx = New interface_gamehosting_usercontrols_gameconfigfiles_ascx()
            ' Held in the page's GameConfigFiles1 member as well as in the tree, as one instance.
            Me.GameConfigFiles1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GameConfigFiles1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim files As interface_gamehosting_usercontrols_gameconfigfiles_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' A line break and four-space indent precede the control, and a line break follows it.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            files = Me.__BuildControlGameConfigFiles1()
            parser.AddParsedSubObject(files)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gameconfigfiles_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 5
            ' Always encrypts view state regardless of what the controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Runs before the content template is registered, ahead of the creation of any content
            ' control.
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Whitespace after the Content block in markup, added to the page itself rather than
            ' to the placeholder content.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must follow MyBase.FrameworkInitialize and uses the resource read by the
            ' constructor's one-time block.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1895924170
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Forwards to the base page, which runs the page life cycle.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
