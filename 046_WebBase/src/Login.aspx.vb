' Builds the page at Login.aspx on top of Web.Base.Login, using Login.master instead of
' Main.master. On the first instance only, the constructor loads a string resource and three file
' dependencies into shared fields, and FrameworkInitialize applies them and builds the tree. The
' tree places one login user control in ContentPlaceHolderMain. Unlike pages that also implement
' IReadOnlySessionState, this one implements only IRequiresSessionState, so changes it makes to
' session are kept.
Imports Web.Base
#Region "Imports"
Imports System.Data.SqlClient
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Misc
#End Region

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_login_aspx
    Inherits Web.Base.Login
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Shared flag: the resource and dependencies are loaded once, by whichever instance is built
    ''' first.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/Login.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Bound 2 means three slots, 0 to 2.
            Dim dependencies(2) As String
            dependencies(0) = "~/Interface/Base/Login.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Login.master"
            dependencies(2) = "~/Interface/Base/UserControls/Login.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' At 30,000,000 seconds, about 347 days, this sets no practical time limit.
        Me.Server.ScriptTimeout = 30000000
    End Sub

#Region "Partial Class Support Declarations"
    ''' <summary>
    ''' False means methods such as Page_Load are not bound by name; any handler must be attached
    ''' explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean

        Get


            Return False

        End Get

    End Property 'SupportAutoEvents

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLogin1() As interface_base_usercontrols_login_ascx
        ' The control is stored in Login1 for page code and attached to this page before its ID is
        ' set.
        Dim ctrl As interface_base_usercontrols_login_ascx = New interface_base_usercontrols_login_ascx()
        Login1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Login1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Each literal holds a line break, an indent and another line break, so blank lines
        ' surround the login control in the output.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    "))
        Dim ctrl As interface_base_usercontrols_login_ascx = Me.__BuildControlLogin1()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_login_aspx)
        __ctrl.Title = ""
        ' Login.master is set here, during FrameworkInitialize, because it cannot be changed after
        ' PreInit.
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Login.master"
        __ctrl.PageId = 75
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The name must match a ContentPlaceHolder ID in Login.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base runs first; the resource pointer, the tree and the dependencies follow, taken
        ' from the shared fields.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed hash value for this page type.
        Return 1121259901
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
