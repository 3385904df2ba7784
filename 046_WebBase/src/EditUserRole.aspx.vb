' Builds the page at EditUserRole.aspx on top of Web.Base.EditUserRole, which holds the logic. A
' shared flag makes the first constructor read the string resource and build the file dependency
' list; later instances reuse both. FrameworkInitialize applies them and builds the tree, which
' places one role details user control in the ContentPlaceHolderMain region of Main.master. The
' page implements IReadOnlySessionState, so it reads session values but does not write them back.
Imports Web.Base
#Region "Imports"
Imports System.Data.SqlClient
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Misc
#End Region

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_edituserrole_aspx
    Inherits Web.Base.EditUserRole
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Set once by the first constructor; the shared resource and dependency fields are valid only
    ''' after it is True.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/EditUserRole.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' With VB's inclusive bound, dependencies(7) holds eight paths, indexes 0 to 7.
            Dim dependencies(7) As String
            dependencies(0) = "~/Interface/Base/EditUserRole.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/RoleDetails.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(7) = "~/Interface/Base/UserControls/Users.ascx"
            ' The wrapped list is kept in a shared field and added to each instance in
            ' FrameworkInitialize.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' 30,000,000 seconds is about 347 days, far beyond any normal request.
        Me.Server.ScriptTimeout = 30000000
    End Sub

#Region "Partial Class Support Declarations"
    ''' <summary>
    ''' False turns off name-based handler wiring, so a method named Page_Load is not called unless
    ''' attached.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean

        Get


            Return False

        End Get

    End Property 'SupportAutoEvents

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRoleDetails1() As interface_base_usercontrols_roledetails_ascx
        ' The control goes into RoleDetails1 for page code and joins this page before its ID is
        ' assigned.
        Dim ctrl As interface_base_usercontrols_roledetails_ascx = New interface_base_usercontrols_roledetails_ascx()
        RoleDetails1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RoleDetails1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        ' Render order is a line break and indent, the role details control, then a line break.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim ctrl As interface_base_usercontrols_roledetails_ascx = Me.__BuildControlRoleDetails1()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_edituserrole_aspx)
        ' Each instance gets the same master page, encrypted view state and kept scroll position.
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 11
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The template is only registered here; Main.master runs it when it builds its
        ' ContentPlaceHolderMain region.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' A line break added to the page itself, after the content template is registered.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The order matters: the base is set up first and the control tree is built before the
        ' dependencies are added.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed number returned as this page type's hash.
        Return 447515069
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
