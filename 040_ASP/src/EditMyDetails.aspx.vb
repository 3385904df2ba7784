' Builds the EditMyDetails page on top of the EditMyDetails base class. The constructor builds the
' shared list of files the page depends on once per type. FrameworkInitialize then builds the
' control tree and attaches that list. The tree binds the master page and places a single
' user-details control in the master's main placeholder. Request handling is left to the base
' class.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_tcadminftp_editmydetails_aspx
        Inherits Global.Web.TCAdminFtp.EditMyDetails
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared with the dependency list, so every instance of this page type reads the same
        ''' list; once it is True, later constructors skip rebuilding it.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Opaque wrapped form of the eight virtual paths, returned by GetWrappedFileDependencies
        ''' and handed back unchanged to AddWrappedFileDependencies for each instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/TCAdminFtp/EditMyDetails.aspx"
            If (interface_tcadminftp_editmydetails_aspx.__initialized = False) Then
                Dim dependencies() As String
                ' New String(7) makes eight slots, indexes 0 through 7, so adding a dependency
                ' also means raising this bound.
                dependencies = New String(7) {}
                dependencies(0) = "~/Interface/TCAdminFtp/EditMyDetails.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/VirtualFileSystem.ascx"
                dependencies(7) = "~/Interface/TCAdminFtp/UserControls/UserDetails.ascx"
                interface_tcadminftp_editmydetails_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                interface_tcadminftp_editmydetails_aspx.__initialized = True
            End If
            ' Runs on every construction, not only the first; HttpServerUtility takes this value
            ' in seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException if the context's profile is some other profile
                ' type.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False turns off wiring of Page_ handler methods by name, so handlers in the base class
        ''' must be attached explicitly.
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
        Private Sub __BuildControlTree(ByVal __ctrl As interface_tcadminftp_editmydetails_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' Both values go through the TCAdmin.SDK page type, so the cast throws unless the base
            ' class derives from it.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 2
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).ModuleId = "f43151f2-0303-4a88-96f3-1381b79700f8"
            ' View state is encrypted whether or not any control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The key must match a ContentPlaceHolder ID in Main.master; the template is only
            ' registered here and builds later.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base runs first, then the tree, then the shared list the constructor prepared is
            ' attached; the constructor always precedes this, so the list is set.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(interface_tcadminftp_editmydetails_aspx.__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' The framework compares this value to check that posted view state belongs to this
            ' page type.
            Return -410531597
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
