' Builds the page at ViewNotification.aspx on top of Web.Base.ViewNotification, which carries the
' behavior. The constructor sets the page path and, on the first instance, fills shared fields
' with a string resource and five wrapped file dependencies. FrameworkInitialize uses them and
' builds the tree: a single notification view user control in the ContentPlaceHolderMain region of
' Main.master. The page implements IReadOnlySessionState, so session is read but not written back.
Imports Web.Base
#Region "Imports"
Imports System.Data.SqlClient
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Misc
#End Region

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_viewnotification_aspx
    Inherits Web.Base.ViewNotification
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' True once the first constructor has loaded the shared resource and dependency list; later
    ''' instances reuse them.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/ViewNotification.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Bound 4 gives five paths, indexes 0 to 4.
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/Base/ViewNotification.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/ViewNotification.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' 30,000,000 seconds is about 347 days, which removes the request time limit in practice.
        Me.Server.ScriptTimeout = 30000000
    End Sub

#Region "Partial Class Support Declarations"
    ''' <summary>
    ''' False disables binding handlers by method name, so handlers must be attached in code.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean

        Get


            Return False

        End Get

    End Property 'SupportAutoEvents

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewNotification1() As interface_base_usercontrols_viewnotification_ascx
        ' The control is kept in ViewNotification1 for page code and joins this page before its ID
        ' is set.
        Dim ctrl As interface_base_usercontrols_viewnotification_ascx = New interface_base_usercontrols_viewnotification_ascx()
        ViewNotification1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ViewNotification1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Unlike the sibling pages, the leading literal here is a bare line break with no indent.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim ctrl As interface_base_usercontrols_viewnotification_ascx = Me.__BuildControlViewNotification1()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_viewnotification_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 70
        ' View state for this page is always encrypted.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The template is only registered; Main.master runs it when it builds the matching
        ' ContentPlaceHolderMain region.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base setup runs first; the tree is built before the shared dependencies are added.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Constant returned as this page type's hash, the same on every request.
        Return 1909392113
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
