' Builds the voice server list page on Web.GameHosting.VoiceServers. The first instance stores the
' string resource and a six-file dependency list in shared fields, and FrameworkInitialize applies
' them to each instance around __BuildControlTree. The tree sets page options and registers a
' main-placeholder template. That template places the VoiceServers1 user control made by
' __BuildControlVoiceServers1, which is the only builder here that also sets a property,
' VoiceServerList, on its control.
Namespace ASP

    ''' <summary>
    ''' Implementing both session interfaces gives the page session state, asking for it read-only.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_voiceservers_aspx
        Inherits Global.Web.GameHosting.VoiceServers
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Stays False until the first constructor has filled the shared resource and dependency
        ''' fields.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/VoiceServers.aspx"
            If (__initialized = False) Then
                __stringResource = Me.ReadStringResource()
                ' Six entries, indices 0 to 5: the page, the master page and four user controls.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/VoiceServers.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/VoiceServers.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Seconds: 30000000 s works out to about 347 days, so the script timeout never
            ' practically applies.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                ' InvalidCastException results if the profile is of another type.
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Name-based event wiring is disabled, so only explicitly attached handlers run.
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlVoiceServers1() As interface_gamehosting_usercontrols_voiceservers_ascx
            Dim __ctrl As interface_gamehosting_usercontrols_voiceservers_ascx = New interface_gamehosting_usercontrols_voiceservers_ascx()
            ' Putting the control in the inherited VoiceServers1 member lets the base class use
            ' it.
            Me.VoiceServers1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "VoiceServers1"
            ' VoiceServerList is set to True after the ID, so the control has it before it joins
            ' the placeholder and runs any lifecycle event.
            __ctrl.VoiceServerList = True
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __listCtrl As interface_gamehosting_usercontrols_voiceservers_ascx
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Added in render order: whitespace, the list control, then a newline.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            __listCtrl = Me.__BuildControlVoiceServers1()
            __parser.AddParsedSubObject(__listCtrl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_voiceservers_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' Throws unless TCAdmin.SDK.Web.UI.Page is a base class; the value assigned here is
            ' 13.
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 13
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' ContentPlaceHolderMain must exist in Main.master; the delegate runs when the master
            ' page instantiates the template.
            Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Offset 0 into the shared resource, set before any control is created.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1458699137
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
