' Serves ~/Interface/GameHosting/FileManager.aspx by extending Web.GameHosting.FileManager with a
' master page and one FileManager user control, taken from the Base user controls, in
' ContentPlaceHolderMain. The one-time constructor block and the per-instance FrameworkInitialize
' share the string resource and the dependency list through shared fields.
Imports Web.GameHosting

Namespace ASP

    ''' <summary>
    ''' Session state is available but read-only, because IReadOnlySessionState is implemented
    ''' alongside IRequiresSessionState.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_filemanager_aspx
        Inherits Web.GameHosting.FileManager
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' False until the first constructor has stored both shared values; from then on every
        ''' instance reuses them.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/FileManager.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 4 gives five entries, indices 0 to 4.
                Dim dependencies(4) As String
                dependencies(0) = "~/Interface/GameHosting/FileManager.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/FileManager/FileManager.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' In seconds: 30,000,000 is about 347 days, applied by every instance.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overloads ReadOnly Property ApplicationInstance() As Global_asax
            Get
                ' CType throws InvalidCastException when the application object is not a
                ' Global_asax.
                Return CType(Me.Context.ApplicationInstance, Global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlFileManager1() As interface_base_usercontrols_filemanager_filemanager_ascx
            Dim ctrl As interface_base_usercontrols_filemanager_filemanager_ascx = New interface_base_usercontrols_filemanager_filemanager_ascx()
            Me.FileManager1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ' The ID FileManager1 becomes part of the IDs of the control's children on the
            ' rendered page.
            ctrl.ID = "FileManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim manager As interface_base_usercontrols_filemanager_filemanager_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            manager = Me.__BuildControlFileManager1()
            parser.AddParsedSubObject(manager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_filemanager_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 25
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The FileManager control is created only when the master page instantiates
            ' ContentPlaceHolderMain and invokes this builder.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registered last, after the tree, using the list built once in the constructor.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed value for view-state validation; changing it breaks postbacks from pages
            ' already rendered.
            Return 1005470737
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
