' Builds the page at Languages.aspx on top of Web.Base.Languages. The constructor sets the page
' path and, on the first instance only, fills shared fields with the string resource and the
' wrapped file dependencies. FrameworkInitialize then sets the resource pointer, builds the
' control tree and adds those dependencies. The tree holds a single languages user control inside
' the ContentPlaceHolderMain region of Main.master. Session state is read-only because the class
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
Partial Public Class interface_base_languages_aspx
    Inherits Web.Base.Languages
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across requests; once True, constructors skip loading the resource and dependency
    ''' list.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/Languages.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Bound 5 gives six entries, 0 to 5; a new path needs the bound raised first.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/Languages.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/Languages.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' The value is in seconds, so 30,000,000 is about 347 days and does not limit the request
        ' in practice.
        Me.Server.ScriptTimeout = 30000000
    End Sub

#Region "Partial Class Support Declarations"
    ''' <summary>
    ''' With False, handlers are not matched to events by method name and must be attached in code.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean

        Get


            Return False

        End Get

    End Property 'SupportAutoEvents

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLanguages1() As interface_base_usercontrols_languages_ascx
        ' The control is kept in Languages1 so page code can use it, and it is bound to this page
        ' before its ID is set.
        Dim ctrl As interface_base_usercontrols_languages_ascx = New interface_base_usercontrols_languages_ascx()
        Languages1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Languages1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        ' Output order: a line break and indent, the languages control, then a line break.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim ctrl As interface_base_usercontrols_languages_ascx = Me.__BuildControlLanguages1()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_languages_aspx)
        ' The master page is set during FrameworkInitialize, before PreInit ends, which ASP.NET
        ' requires.
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 45
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' ContentPlaceHolderMain must match a placeholder ID in Main.master; the template is run
        ' when that region is built.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Shared fields from the constructor feed the resource pointer and dependencies; the tree
        ' is built between those two steps.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Constant type hash, the same for every instance of this page.
        Return -1624447985
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
