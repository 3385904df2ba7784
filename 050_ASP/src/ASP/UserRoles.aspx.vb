' Builds the user roles page: a roles user control inside the main content template, configured
' with the address for creating a role and the address opened when a row is clicked. Construction
' caches the dependency list once per class. FrameworkInitialize applies page settings, registers
' the template and attaches the dependencies.
Namespace ASP
    ''' <summary>
    ''' Implementing IReadOnlySessionState gives each request read-only access to session state.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_userroles_aspx
        Inherits Global.Web.Base.UserRoles
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Shared across instances; filled once and then only read.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserRoles.aspx"
            If (interface_base_userroles_aspx.__initialized = False) Then
                Dim dependencies() As String
                ' Six slots, indexes 0 to 5, for the six paths below; the grid and tab toolbar are
                ' listed even though this class does not build them.
                dependencies = New String(5) {}
                dependencies(0) = "~/Interface/Base/UserRoles.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/Roles.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                interface_base_userroles_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                interface_base_userroles_aspx.__initialized = True
            End If
            ' Set in seconds on each construction; 30,000,000 seconds is roughly 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Turns off name-based event wiring, so the base class attaches its handlers explicitly.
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
        Private Function __BuildControlRoles1() As interface_base_usercontrols_roles_ascx
            Dim __ctrl As interface_base_usercontrols_roles_ascx
            __ctrl = New interface_base_usercontrols_roles_ascx()
            ' Set before InitializeAsUserControl so the base class sees the control through
            ' Roles1.
            Me.Roles1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "Roles1"
            ' The $[SelectedUser.UserId] token is passed as plain text; nothing in this class
            ' replaces it.
            __ctrl.NewPage = "CreateUserRole.aspx?userid=$[SelectedUser.UserId]"
            ' {0} and {1} are format slots in that order, so String.Format(OnRowClickUrl, 7, 3)
            ' would give ~/Interface/Base/EditUserRole.aspx?roleid=7&userid=3; swapping the
            ' arguments swaps role and user.
            __ctrl.OnRowClickUrl = "~/Interface/Base/EditUserRole.aspx?roleid={0}&userid={1}"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Runs when the master page instantiates the template, adding the roles control between
        ''' whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As interface_base_usercontrols_roles_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __ctrl1 = Me.__BuildControlRoles1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_userroles_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 10
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Culture is set during FrameworkInitialize, before any templated control is created.
            Me.InitializeCulture()
            ' No literal is added after the template here, so the page gets no direct child
            ' controls from this method.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' Base setup first, then MasterPageFile and the template, then the dependency list.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(interface_base_userroles_aspx.__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant, distinct from the other page classes here.
            Return -1047861447
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
