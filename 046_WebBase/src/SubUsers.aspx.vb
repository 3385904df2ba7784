' Serves the sub-users page on top of Web.Base.SubUsers by placing one sub-users user control in
' the main placeholder of Main.master. The constructor reads shared data once per class.
' FrameworkInitialize, reached through ProcessRequest, configures the page and registers its
' content before the master page is applied. The page may read session state but cannot change it.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_base_subusers_aspx
    Inherits Web.Base.SubUsers
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across instances: the first constructor sets it after filling the resource and
    ''' dependency fields.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/SubUsers.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Six slots, 0 through 5, for the six paths that follow.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/SubUsers.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/SubUsers.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Unlike the block above, this is applied for each instance; ScriptTimeout is given in
        ' seconds.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Returning False turns off automatic binding of Page_* methods by name.
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSubUsers1() As interface_base_usercontrols_subusers_ascx
        Dim control As interface_base_usercontrols_subusers_ascx = New interface_base_usercontrols_subusers_ascx()
        ' Publishes the instance through the SubUsers1 field before it is initialized and given
        ' its ID.
        SubUsers1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "SubUsers1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim control As interface_base_usercontrols_subusers_ascx = __BuildControlSubUsers1()
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_subusers_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 61
        ' Forces encryption of view state regardless of what the controls request.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Applies culture before any control in the template exists.
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Builds the tree only after the resource pointer is set and before the dependencies are
        ' attached.
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Identifies this page class in view state checks; keep it stable.
        Return -172437273
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
