' Builds the page at CreateSubUser.aspx on top of Web.Base.CreateSubUser, which supplies the
' page's behavior. On the first instance only, the constructor loads a string resource and a list
' of file dependencies into shared fields. FrameworkInitialize then uses those fields and builds
' the tree: a user details control, switched into new-user and sub-user mode, placed in the
' ContentPlaceHolderMain region of Main.master. Session state is read-only for this page.
Imports Web.Base
#Region "Imports"
Imports System.Data.SqlClient
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Misc
#End Region

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_createsubuser_aspx
    Inherits Web.Base.CreateSubUser
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared flag: only the first constructor loads the resource and dependency list; every later
    ''' instance skips that work.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/CreateSubUser.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Upper bound 6 means seven slots, indexes 0 through 6.
            Dim dependencies(6) As String
            dependencies(0) = "~/Interface/Base/CreateSubUser.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/UserDetails.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' At 30,000,000 seconds, roughly 347 days, this timeout does not limit the request in
        ' practice.
        Me.Server.ScriptTimeout = 30000000
    End Sub

#Region "Partial Class Support Declarations"
    ''' <summary>
    ''' Returning False means handlers are not wired by method name; they must be attached in code.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean

        Get


            Return False

        End Get

    End Property 'SupportAutoEvents

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserDetails1() As interface_base_usercontrols_userdetails_ascx
        Dim ctrl As interface_base_usercontrols_userdetails_ascx = New interface_base_usercontrols_userdetails_ascx()
        UserDetails1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "UserDetails1"
        ' Both flags are set before the control joins the tree, so it holds them from its first
        ' lifecycle event.
        ctrl.NewUserMode = True
        ctrl.SubUserMode = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        ' The output order is a line break with indent, the user details control, then a line
        ' break.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim ctrl As interface_base_usercontrols_userdetails_ascx = Me.__BuildControlUserDetails1()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createsubuser_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' View state encryption, scroll position and the master page are all set before the
        ' content template is registered.
        __ctrl.PageId = 62
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' ContentPlaceHolderMain must name a placeholder in Main.master, or the content cannot be
        ' placed.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base runs first; then the resource pointer, the control tree and the dependencies
        ' are applied, all from the shared fields.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Constant hash returned for this page type; it does not vary per request.
        Return -1806127515
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
