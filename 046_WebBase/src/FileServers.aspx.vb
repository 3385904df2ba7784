' Serves the FileServers page in the same way: the constructor sets the virtual path and, for the
' first instance only, fills shared fields with the string resource and six wrapped dependency
' paths. FrameworkInitialize builds the tree. That tree sets page options and hands Main.master a
' template for its main placeholder, and the template creates a single FileServers user control
' between whitespace literals. Later instances reuse the shared values.
Imports Web.Base
Namespace Global.ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_fileservers_aspx
        Inherits Global.Web.Base.FileServers
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Stays False only until the first constructor finishes, which guards the one-time setup
        ''' below.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/FileServers.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 5 gives six entries, indexes 0 through 5.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/Base/FileServers.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/FileServers.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Set on every construction, in seconds, so this allows roughly 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off the automatic wiring of methods named Page_Init or Page_Load.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' Casts the running application object to the global_asax type.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFileServers1() As interface_base_usercontrols_fileservers_ascx
            Dim control As New interface_base_usercontrols_fileservers_ascx()
            ' Assigned first, so the FileServers1 field holds this instance even before the
            ' control is initialized.
            Me.FileServers1 = control
            control.InitializeAsUserControl(Me.Page)
            ' This ID names the control inside its naming container and is the name FindControl
            ' uses.
            control.ID = "FileServers1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' The user control is built here, so it exists only once the master instantiates the
            ' content template.
            Dim fileServers As interface_base_usercontrols_fileservers_ascx = Me.__BuildControlFileServers1()
            parser.AddParsedSubObject(fileServers)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_fileservers_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 58
            ' Forces view state encryption whether or not any control requests it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The ContentPlaceHolderMain name must exist in Main.master, or the page cannot place
            ' this content.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Two line breaks sit after the content template, at page level.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' The dependency list was built once in the constructor; here it is attached to this
            ' request.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Must stay fixed, since posted view state is matched against it.
            Return -1011829964
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
