#Region " Imports "
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
#End Region

Namespace ASP
    ''' <summary>
    ''' Because IReadOnlySessionState is implemented, requests to this page get read-only access to
    ''' session state.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_creategameupdate_aspx
        Inherits Web.GameHosting.CreateGameUpdate
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameUpdate.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 6 yields seven slots, indices 0 to 6, one for each path below.
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/GameHosting/CreateGameUpdate.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/GameUpdateDetails.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout counts seconds, so 30000000 is about 347 days; unlike the block above,
            ' this runs for every instance.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws if the profile is some other type, and passes Nothing through
                ' unchanged.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False stops ASP.NET from binding handlers by name, such as Page_Load, so
        ''' events need explicit wiring.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameUpdateDetails1() As interface_gamehosting_usercontrols_gameupdatedetails_ascx
            Dim control As New interface_gamehosting_usercontrols_gameupdatedetails_ascx()
            GameUpdateDetails1 = control
            ' Binds the control to this page before its ID is set and before it is added under the
            ' content container.
            control.InitializeAsUserControl(Me.Page)
            control.ID = "GameUpdateDetails1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userControl As interface_gamehosting_usercontrols_gameupdatedetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Runs when the master instantiates the template; the newline and four spaces before
            ' the control and the newline after it only shape the rendered whitespace.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userControl = __BuildControlGameUpdateDetails1()
            parser.AddParsedSubObject(userControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategameupdate_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' The cast reaches PageId on TCAdmin.SDK.Web.UI.Page and throws if this class does not
            ' derive from it.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 47
            ' Always encrypts view state, whatever individual controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' By this point the constructor has already filled __stringResource, because it runs
            ' before ProcessRequest reaches FrameworkInitialize.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant, so every instance of this page reports the same value.
            Return 882535529
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
