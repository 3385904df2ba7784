' Builds the page at CreateServer.aspx on top of Web.Base.CreateServer, which holds the page's
' behavior. The constructor records the page path and, on the first instance only, loads a string
' resource and a file dependency list into shared fields. FrameworkInitialize then applies those
' fields and builds the control tree: one server details user control placed in the
' ContentPlaceHolderMain region of Main.master. Session state is read-only here because the class
' implements IReadOnlySessionState.
Imports Web.Base
#Region "Imports"
Imports System.Data.SqlClient
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Misc
#End Region

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_createserver_aspx
    Inherits Web.Base.CreateServer
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by all instances: the first constructor fills the two fields below and sets this
    ''' flag, so later requests reuse the loaded resource and dependencies.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/CreateServer.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' An upper bound of 8 gives nine slots, 0 to 8; adding a dependency means raising the
            ' bound as well, or the new assignment throws IndexOutOfRangeException.
            Dim dependencies(8) As String
            dependencies(0) = "~/App_Themes_Code/Default/Main.master"
            dependencies(1) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(2) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/Base/CreateServer.aspx"
            dependencies(6) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
            dependencies(7) = "~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx"
            dependencies(8) = "~/Interface/Base/UserControls/ServerDetails.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30,000,000 is about 347 days, which in effect removes
        ' the time limit for this request.
        Me.Server.ScriptTimeout = 30000000
    End Sub

#Region "Partial Class Support Declarations"
    ''' <summary>
    ''' False stops ASP.NET from binding handlers by name, such as Page_Load, so any handler must be
    ''' attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean

        Get


            Return False

        End Get

    End Property 'SupportAutoEvents

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlServerDetails1() As interface_base_usercontrols_serverdetails_ascx
        ' The control is stored in ServerDetails1 so page code can reach it, and it is attached to
        ' this page before its ID is set.
        Dim ctrl As interface_base_usercontrols_serverdetails_ascx = New interface_base_usercontrols_serverdetails_ascx()
        ServerDetails1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ServerDetails1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        ' Children render in the order added: a line break and indent, the details control, then a
        ' line break.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim ctrl As interface_base_usercontrols_serverdetails_ascx = Me.__BuildControlServerDetails1()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createserver_aspx)
        ' MasterPageFile is set during FrameworkInitialize because ASP.NET refuses a change to it
        ' after PreInit.
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 19
        ' View state is always encrypted for this page, whether or not a control asks for it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The name must match a ContentPlaceHolder ID in Main.master; the template runs later,
        ' when the master builds that region.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The steps below read the shared fields that the constructor, which always runs first,
        ' has filled.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed value returned as this page type's hash, the same for every instance.
        Return -1456127773
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
