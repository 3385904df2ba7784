' Builds the EditUser page on top of the EditUser base class, using the same set of files as its
' dependencies. The constructor fills the type-wide dependency list the first time it runs.
' FrameworkInitialize builds the tree, which binds Main.master and puts one user-details control
' in ContentPlaceHolderMain. It then attaches that list to the instance.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_tcadminftp_edituser_aspx
        Inherits Global.Web.TCAdminFtp.EditUser
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Once True, later instances reuse the Shared dependency list instead of wrapping the
        ''' paths again.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds whatever GetWrappedFileDependencies returned; only passed back to
        ''' AddWrappedFileDependencies, never read otherwise.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/TCAdminFtp/EditUser.aspx"
            If (interface_tcadminftp_edituser_aspx.__initialized = False) Then
                Dim dependencies() As String
                ' Eight entries at indexes 0 to 7; the bound and the assignments must change
                ' together.
                dependencies = New String(7) {}
                dependencies(0) = "~/Interface/TCAdminFtp/EditUser.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/VirtualFileSystem.ascx"
                dependencies(7) = "~/Interface/TCAdminFtp/UserControls/UserDetails.ascx"
                interface_tcadminftp_edituser_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                interface_tcadminftp_edituser_aspx.__initialized = True
            End If
            ' Set per instance, unlike the dependency list, which is built only once.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' A profile of any other type makes this cast throw.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With automatic event wiring off, Page_Load-style methods run only if attached
                ' explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlUserDetails1() As interface_tcadminftp_usercontrols_userdetails_ascx
            Dim userDetailsControl As interface_tcadminftp_usercontrols_userdetails_ascx
            userDetailsControl = New interface_tcadminftp_usercontrols_userdetails_ascx()
            Me.UserDetails1 = userDetailsControl
            userDetailsControl.InitializeAsUserControl(Me.Page)
            userDetailsControl.ID = "UserDetails1"
            Return userDetailsControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userDetailsControl As interface_tcadminftp_usercontrols_userdetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userDetailsControl = Me.__BuildControlUserDetails1()
            parser.AddParsedSubObject(userDetailsControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_tcadminftp_edituser_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId differs from the details page while ModuleId is shared; both are set through
            ' the SDK page type.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 1
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).ModuleId = "f43151f2-0303-4a88-96f3-1381b79700f8"
            ' Every control's view state is encrypted, not just that of controls that request it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The template key has to name a placeholder in Main.master for the user-details
            ' control to appear.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(interface_tcadminftp_edituser_aspx.__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Used by the framework to match posted view state to this page type.
            Return -1863713588
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
