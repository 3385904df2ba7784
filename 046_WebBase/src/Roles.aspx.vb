' Builds the page at ~/Interface/Base/Roles.aspx on top of Web.Base.Roles. The page uses
' Main.master and places one roles user control in ContentPlaceHolderMain. The dependency list
' also names Grid.ascx, so the page tracks that file even though it does not create it directly.
' The constructor fills shared resource and dependency data once per type. FrameworkInitialize
' applies the page settings and registers the content template for the master page to instantiate.
Imports Web.Base
Imports System.Web.UI

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_roles_aspx
    Inherits Web.Base.Roles
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across instances; the flag is set after both other shared fields are assigned.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/Roles.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Six slots, indices 0 to 5, matching the six paths listed below.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/Roles.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/Roles.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            ' Stored once and attached to every instance in FrameworkInitialize.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every construction.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off name-based event auto-wiring for this page.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRoles1() As interface_base_usercontrols_roles_ascx
        Dim control As New interface_base_usercontrols_roles_ascx()
        Roles1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "Roles1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim rolesControl As interface_base_usercontrols_roles_ascx
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        rolesControl = Me.__BuildControlRoles1()
        parser.AddParsedSubObject(rolesControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_roles_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 6
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The key must match a ContentPlaceHolder ID in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Sets the string resource pointer before building the tree and attaches the dependencies
        ' last.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1153422756
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
