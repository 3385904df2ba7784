' Serves the dialog page ~/Interface/Base/GridSettingsDialog.aspx by extending
' Web.Base.GridSettingsDialog. The first construction caches a string resource and four file
' dependencies in shared fields. FrameworkInitialize then applies Dialog.master, sets PageId and
' IsDialog, encrypts view state, and builds the content. The content is one grid-settings user
' control in ContentPlaceHolderMain.
Imports Web.Base
Namespace Global.ASP
    ''' <summary>
    ''' Read-only session state lets concurrent requests from the same session proceed without
    ''' waiting on the session lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_base_gridsettingsdialog_aspx
        Inherits Global.Web.Base.GridSettingsDialog
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Set once by the first instance and shared by all instances afterwards.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/GridSettingsDialog.aspx"
            ' Only the first construction enters this block. Later instances use the cached
            ' fields.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Bound 3 allocates four slots, one for each file listed.
                Dim dependencies(3) As String
                dependencies(0) = "~/Interface/Base/GridSettingsDialog.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
                dependencies(2) = "~/Interface/Base/UserControls/Grid/GridSettingsDialog.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The timeout counts seconds, so 30,000,000 is about 347 days. It is assigned for
            ' every instance.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returns the profile cast to DefaultProfile, and throws if it is a different type.
        ''' </summary>
        Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Page events are not auto-wired by name, so the base class attaches its handlers itself.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Throws when the application instance is not global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlGridSettingsDialog1() As interface_base_usercontrols_grid_gridsettingsdialog_ascx
            Dim ctrl As interface_base_usercontrols_grid_gridsettingsdialog_ascx = New interface_base_usercontrols_grid_gridsettingsdialog_ascx()
            ' The inherited field is how the base class reaches this grid-settings control.
            Me.GridSettingsDialog1 = ctrl
            ' The control is attached to the page before it gets its ID and joins the content.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GridSettingsDialog1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim gridSettings As interface_base_usercontrols_grid_gridsettingsdialog_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            gridSettings = Me.__BuildControlGridSettingsDialog1()
            parser.AddParsedSubObject(gridSettings)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_gridsettingsdialog_aspx)
            __ctrl.Title = ""
            ' Dialog.master is set here, inside FrameworkInitialize and before PreInit, where
            ' assigning a master page is still allowed.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
            ' This page passes 25 to the base-class PageId property and also sets IsDialog.
            __ctrl.PageId = 25
            __ctrl.IsDialog = True
            ' View state is encrypted on every response.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The placeholder ID must match one in Dialog.master.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Attaches the shared string resource to this instance.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the four files so that editing any of them marks this page out of date.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' A constant that identifies this page type during view-state validation. Changing it
        ''' rejects view state from earlier renders.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1250551823
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
