' Builds a service page on Web.GameHosting.ServiceBukGet whose single content control is of type
' servicebukkitdevapi_ascx. The first constructor reads the string resource and a five-entry
' dependency list into shared fields; FrameworkInitialize applies them to every instance around
' the call to __BuildControlTree. That method sets page options, registers the main-placeholder
' template and appends a newline literal to the page. When the template is instantiated, it
' inserts the control built by __BuildControlServiceBukGet1.
Namespace ASP

    ''' <summary>
    ''' Implementing both session interfaces makes session state available to the page, with
    ''' read-only access requested.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_servicebukget_aspx
        Inherits Global.Web.GameHosting.ServiceBukGet
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared flag, set after the first instance has populated __stringResource and
        ''' __fileDependencies.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceBukGet.aspx"
            If (__initialized = False) Then
                __stringResource = Me.ReadStringResource()
                ' dependencies(4) creates five slots, indices 0 to 4, matching the five paths
                ' below.
                Dim dependencies(4) As String
                dependencies(0) = "~/Interface/GameHosting/ServiceBukGet.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                ' The watched control file is ServiceBukkitDevApi.ascx, while the field and ID use
                ' the name ServiceBukGet1.
                dependencies(4) = "~/Interface/GameHosting/UserControls/ServiceBukkitDevApi.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout counts seconds: 30000000 divided by 86400 gives about 347 days.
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
                ' Throws InvalidCastException if Context.Profile is not a DefaultProfile.
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Automatic wiring by method name is off, so page events reach the base class only
                ' through explicit subscriptions.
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
        Private Function __BuildControlServiceBukGet1() As interface_gamehosting_usercontrols_servicebukkitdevapi_ascx
            Dim __ctrl As interface_gamehosting_usercontrols_servicebukkitdevapi_ascx = New interface_gamehosting_usercontrols_servicebukkitdevapi_ascx()
            ' The control goes into the inherited ServiceBukGet1 member, so the base class works
            ' with this instance.
            Me.ServiceBukGet1 = __ctrl
            ' InitializeAsUserControl binds the control to this page before its ID is set and
            ' before it is added to the placeholder.
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "ServiceBukGet1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __apiCtrl As interface_gamehosting_usercontrols_servicebukkitdevapi_ascx
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Renders as whitespace, the control, then a newline, in the order added.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            __apiCtrl = Me.__BuildControlServiceBukGet1()
            __parser.AddParsedSubObject(__apiCtrl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicebukget_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' The cast requires TCAdmin.SDK.Web.UI.Page among the base classes; this page sets
            ' PageId to 68.
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 68
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' Main.master must define ContentPlaceHolderMain; the delegate runs only when that
            ' placeholder instantiates the template.
            Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Added straight to the page, after the template was registered.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The shared resource is registered before any control exists.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1761474419
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
