' Serves ~/Interface/GameHosting/EditGameMap.aspx by extending Web.GameHosting.EditGameMap with a
' control tree of a master page and one GameMapDetails user control in ContentPlaceHolderMain.
' Shared fields hold the string resource and file dependencies read by the first instance. Every
' instance's FrameworkInitialize attaches them and builds its own copy of the tree.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_editgamemap_aspx
        Inherits Web.GameHosting.EditGameMap
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/EditGameMap.aspx"
            ' Only the first instance reads the resource and builds the dependency list;
            ' __initialized is set last, after both fields are filled.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 5 gives six entries, indices 0 to 5: the page, the master page and
                ' four user controls.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/EditGameMap.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameMapDetails.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Set per instance; 30,000,000 seconds is roughly 347 days, so the request time limit
            ' is effectively lifted.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Typed view of the context's profile; CType throws InvalidCastException if the
                ' profile is not a DefaultProfile.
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
                ' Gives typed access to the application object; CType fails if it is not a
                ' Global_asax.
                Return CType(Me.Context.ApplicationInstance, Global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlGameMapDetails1() As interface_gamehosting_usercontrols_gamemapdetails_ascx
            Dim ctrl As interface_gamehosting_usercontrols_gamemapdetails_ascx = New interface_gamehosting_usercontrols_gamemapdetails_ascx()
            ' The control is stored in the page's GameMapDetails1 member before initialisation, so
            ' both refer to one instance.
            Me.GameMapDetails1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GameMapDetails1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim details As interface_gamehosting_usercontrols_gamemapdetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The literals reproduce the markup's line break and indent around the control; calls
            ' run in render order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            details = Me.__BuildControlGameMapDetails1()
            parser.AddParsedSubObject(details)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_editgamemap_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 58
            ' View state is encrypted on every response, whatever the controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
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
            ' Fixed value used in view-state validation for this page type; changing it
            ' invalidates state posted from pages rendered before.
            Return -937871863
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
