' Serves ~/Interface/GameHosting/ServiceHome.aspx by extending Web.GameHosting.ServiceHome with a
' master page and one ServiceInformation user control in ContentPlaceHolderMain. The constructor's
' one-time block fills shared fields with the string resource and a seven-file dependency list.
' Each instance's FrameworkInitialize then attaches the resource, builds its own control tree and
' registers those dependencies.
Namespace ASP

    ''' <summary>
    ''' Session values can be read on this page but changes are not saved, because
    ''' IReadOnlySessionState is implemented.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_servicehome_aspx
        Inherits Web.GameHosting.ServiceHome
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' One flag for all instances; once True, constructors skip reading the resource and
        ''' building the list.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceHome.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 6 gives seven entries: the page, its master page and five user
                ' controls.
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/GameHosting/ServiceHome.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/ServiceInformation.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Applied by every instance; 30,000,000 seconds comes to roughly 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Typed view of the context profile; CType fails if it is not a DefaultProfile.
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
                Return CType(Me.Context.ApplicationInstance, Global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlServiceInformation1() As interface_gamehosting_usercontrols_serviceinformation_ascx
            Dim ctrl As interface_gamehosting_usercontrols_serviceinformation_ascx = New interface_gamehosting_usercontrols_serviceinformation_ascx()
            Me.ServiceInformation1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ' Fixes the control's ID, which prefixes the IDs of its child controls.
            ctrl.ID = "ServiceInformation1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim information As interface_gamehosting_usercontrols_serviceinformation_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            information = Me.__BuildControlServiceInformation1()
            parser.AddParsedSubObject(information)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicehome_aspx)
            __ctrl.Title = ""
            ' The master page file is set here, during FrameworkInitialize, before the master page
            ' is applied.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 23
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The ServiceInformation control is built only when the master page instantiates
            ' ContentPlaceHolderMain and calls this builder.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed value used in view-state validation for this page type; changing it rejects
            ' state from earlier renderings.
            Return 57496400
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Hands the request unchanged to the base page's life cycle.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
