' Assembles the theme editing page. Construction records seven dependency files once per class.
' FrameworkInitialize applies page settings, registers the ContentPlaceHolderMain template and
' attaches the files. The template creates the theme details user control when the master page
' instantiates it, and all other page behaviour belongs to the base class.
Namespace ASP
    ''' <summary>
    ''' Implementing IReadOnlySessionState gives the page session state in read-only mode on each
    ''' request.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_edittheme_aspx
        Inherits Global.Web.Base.EditTheme
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Once True, later constructions reuse the shared dependency object instead of rebuilding
        ''' it.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/EditTheme.aspx"
            If (interface_base_edittheme_aspx.__initialized = False) Then
                Dim dependencies() As String
                ' String(6) yields seven elements, 0 through 6, matching the seven paths assigned
                ' below.
                dependencies = New String(6) {}
                dependencies(0) = "~/Interface/Base/EditTheme.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                ' The drop-down list and user selection controls are not built in this class but
                ' are still listed, so edits to them count as changes to this page.
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/ThemeDetails.ascx"
                interface_base_edittheme_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                interface_base_edittheme_aspx.__initialized = True
            End If
            ' Sets the request limit to 30,000,000 seconds, roughly 347 days, on each new
            ' instance.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' With automatic event wiring off, handlers named by convention are not hooked up unless
        ''' the base class attaches them.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' CType throws InvalidCastException if the running application object is not a
                ' global_asax.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlThemeDetails1() As interface_base_usercontrols_themedetails_ascx
            Dim __ctrl As interface_base_usercontrols_themedetails_ascx
            __ctrl = New interface_base_usercontrols_themedetails_ascx()
            ' Stored in ThemeDetails1 before InitializeAsUserControl so the base class can use
            ' that field once the template has run.
            Me.ThemeDetails1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "ThemeDetails1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the container handed in by the template builder with leading whitespace, the theme
        ''' details control, then a trailing line break.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As interface_base_usercontrols_themedetails_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __ctrl1 = Me.__BuildControlThemeDetails1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_edittheme_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 49
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' Only a builder is registered here; ThemeDetails1 is created later, when the master
            ' page instantiates the placeholder.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Adds literal whitespace directly under the page, outside the content template.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' MasterPageFile and the template must be set in __BuildControlTree before the master
            ' page is applied, which is why the tree is built here, early in the request.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            ' Attaches the same shared file list on every request, so cached output depends on all
            ' seven files.
            Me.AddWrappedFileDependencies(interface_base_edittheme_aspx.__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a constant that differs from the other page classes here, as is.
            Return 960384622
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
