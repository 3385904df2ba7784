' Builds the GameMaps page: a GameMaps user control placed in the ContentPlaceHolderMain region of
' Main.master. The constructor performs one-time shared setup, reading the string resource and
' wrapping six dependency paths under a shared flag. FrameworkInitialize, reached through
' ProcessRequest, uses that shared state to set the string pointer, build the control tree and
' attach the dependencies. The user control is created only when the master instantiates the
' content template.
#Region " Imports "
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
#End Region

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gamemaps_aspx
        Inherits Web.GameHosting.GameMaps
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameMaps.aspx"
            ' Skipped after the first construction because __initialized is shared, so the
            ' resource is read and the list wrapped once.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Bound 5 yields six slots, indices 0 through 5, one for each path assigned below.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/GameMaps.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameMaps.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' 30000000 seconds is about 347 days; this line sits outside the guard, so it runs on
            ' each construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Throws InvalidCastException if Context.Profile is not a DefaultProfile; Nothing
                ' passes through unchanged.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False means handlers named like Page_Load are not attached
                ' automatically.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameMaps1() As interface_gamehosting_usercontrols_gamemaps_ascx
            Dim control As New interface_gamehosting_usercontrols_gamemaps_ascx()
            ' Stores the instance in GameMaps1 so page code works with the same control that is
            ' added to the template.
            GameMaps1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "GameMaps1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userControl As interface_gamehosting_usercontrols_gamemaps_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Runs when the master instantiates the placeholder content; the surrounding literals
            ' contribute only whitespace.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userControl = __BuildControlGameMaps1()
            parser.AddParsedSubObject(userControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamemaps_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId lives on TCAdmin.SDK.Web.UI.Page, so the cast throws if this class does not
            ' derive from that type.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 56
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Appended directly under the page, outside the content template.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' SetStringResourcePointer relies on __stringResource, which the constructor loaded
            ' before this method is reached.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A constant, so every instance of this page reports the same hash.
            Return -440322169
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
