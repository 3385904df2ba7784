' Serves the CreateRole page. Each request gets a new instance whose constructor sets its virtual
' path. Once per application domain, the constructor also loads the string resource and the
' wrapped dependency list into shared fields. FrameworkInitialize then sets page options and gives
' the master page a template that places one RoleDetails user control in its main placeholder.
' Last, it registers those shared dependencies. Session state is read-only, and handlers are not
' wired by name.
Imports Web.Base
Namespace Global.ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_createrole_aspx
        Inherits Global.Web.Base.CreateRole
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared by every instance, so the constructor reads the resource and builds the
        ''' dependency list only for the first page object.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/CreateRole.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' The number is the upper bound, so (7) gives eight slots: the page, its master
                ' page and six user controls.
                Dim dependencies(7) As String
                dependencies(0) = "~/Interface/Base/CreateRole.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/RoleDetails.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(7) = "~/Interface/Base/UserControls/Users.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30,000,000 lets a request run about 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' A profile of another type makes CType throw InvalidCastException.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False stops methods such as Page_Load from being hooked up by name, so handlers
                ' need explicit wiring.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRoleDetails1() As interface_base_usercontrols_roledetails_ascx
            Dim control As New interface_base_usercontrols_roledetails_ascx()
            ' The field keeps a reference so other page code can reach this control once the tree
            ' is built.
            Me.RoleDetails1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "RoleDetails1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The line break and indent literals keep the markup's whitespace, and the order of
            ' the adds is the render order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Dim roleDetails As interface_base_usercontrols_roledetails_ascx = Me.__BuildControlRoleDetails1()
            parser.AddParsedSubObject(roleDetails)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createrole_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 8
            ' View state is encrypted on every response, not only when a control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The key must match a ContentPlaceHolder ID in Main.master. The template runs
            ' __BuildControlContent1 when the master instantiates it, so RoleDetails1 is created
            ' then, not here.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The string resource pointer has to be set before the tree is built, so the base
            ' setup and the pointer come first.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed value for this page type, which ASP.NET checks against posted view state.
            ' Changing it breaks view state already sent to browsers.
            Return 447515069
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
