' Builds the game-mod editing page on Web.GameHosting.EditGameMod. The first constructed instance
' reads the page's string resource and its seven-file dependency list into shared fields. Every
' instance reuses those fields in FrameworkInitialize: it registers the string resource, builds
' the control tree, then attaches the dependencies. The tree holds one template for the master
' page's main placeholder, which __BuildControlContent1 fills with the GameModDetails1 user
' control made by __BuildControlGameModDetails1.
Namespace ASP

    ''' <summary>
    ''' The two session interfaces give the page session state, with read-only access requested
    ''' through IReadOnlySessionState.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_editgamemod_aspx
        Inherits Global.Web.GameHosting.EditGameMod
        Implements Global.System.Web.SessionState.IRequiresSessionState, Global.System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Filled once by ReadStringResource in the first constructor and then shared;
        ''' FrameworkInitialize points each instance at it.
        ''' </summary>
        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/EditGameMod.aspx"
            ' Only the first instance enters this block, so the resource read and the dependency
            ' list cost nothing on later requests.
            If (__initialized = False) Then
                __stringResource = Me.ReadStringResource()
                ' Seven entries, indices 0 to 6: the page itself, the master page and five user
                ' controls.
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/GameHosting/EditGameMod.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/GameModDetails.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' In seconds: 30000000 seconds is roughly 347 days, which effectively lifts the
            ' request time limit.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                ' Throws InvalidCastException when Context.Profile is not a DefaultProfile.
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With automatic event wiring off, handlers named like Page_Load are not called
                ' unless the base class attaches them itself.
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGameModDetails1() As interface_gamehosting_usercontrols_gamemoddetails_ascx
            Dim __ctrl As interface_gamehosting_usercontrols_gamemoddetails_ascx = New interface_gamehosting_usercontrols_gamemoddetails_ascx()
            ' Storing the control in the inherited GameModDetails1 member is what lets the base
            ' class's code use it during the lifecycle.
            Me.GameModDetails1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "GameModDetails1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __detailsCtrl As interface_gamehosting_usercontrols_gamemoddetails_ascx
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            ' Whitespace literal, control, newline: the same order in which they render inside the
            ' placeholder.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            __detailsCtrl = Me.__BuildControlGameModDetails1()
            __parser.AddParsedSubObject(__detailsCtrl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_editgamemod_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' The page must derive from TCAdmin.SDK.Web.UI.Page or this cast throws; 43 is
            ' assigned before any lifecycle event runs.
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 43
            ' Always encrypts view state whatever the individual controls request.
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The template is stored, not built now; Main.master must contain a placeholder named
            ' ContentPlaceHolderMain for it to appear.
            Me.AddContentTemplate("ContentPlaceHolderMain", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Registered at offset 0 before __BuildControlTree, so the resource is in place before
            ' any control is created.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -122110221
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
