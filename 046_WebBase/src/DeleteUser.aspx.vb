' Serves the delete-user page on top of Web.Base.DeleteUser, filling the master page's main
' placeholder with one user-delete control and nothing else. Shared setup happens in the first
' constructor call. Each request then goes through ProcessRequest into FrameworkInitialize, which
' builds the control tree and attaches the file dependencies. Because the class implements
' IReadOnlySessionState, the session module gives it read-only session access.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_base_deleteuser_aspx
    Inherits Web.Base.DeleteUser
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/DeleteUser.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' (4) declares five elements, indexes 0 to 4, matching the five paths below.
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/Base/DeleteUser.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/UserDelete.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' From here on, new instances skip this block, so the resource is read and the list
            ' built once per class.
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, and every instance reapplies it because it sits outside the
        ' one-time block.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserDelete1() As interface_base_usercontrols_userdelete_ascx
        Dim control As interface_base_usercontrols_userdelete_ascx = New interface_base_usercontrols_userdelete_ascx()
        ' Stores the instance in the UserDelete1 field so the base class can use it after the tree
        ' is built.
        UserDelete1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "UserDelete1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim control As interface_base_usercontrols_userdelete_ascx = __BuildControlUserDelete1()
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_deleteuser_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' Cast to the base page type that declares PageId.
        CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 17
        ' Always encrypts this page's view state, whatever the controls request.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Called before the content template is registered, so culture settings are in place when
        ' the controls are later created.
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Constant per page class and used in view state validation, so it must stay stable
        ' between deployments.
        Return -468353850
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
