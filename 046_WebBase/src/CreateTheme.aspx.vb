' Builds the theme-creation page on top of the Web.Base CreateTheme page class. The first instance
' constructed loads a shared string resource and dependency list, and later instances reuse them.
' FrameworkInitialize then points the page at that resource, assembles its control tree and
' registers the dependencies. The tree sets the master page, view state encryption and scroll
' handling, and fills the main content placeholder with a ThemeDetails user control placed between
' line breaks. Requests pass straight to the base ProcessRequest.
Imports Web.Base
Imports System.Web
Imports System.Web.UI

Namespace Global.ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_createtheme_aspx
        Inherits Global.Web.Base.CreateTheme
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Set only after both shared fields are filled, so instances constructed later skip the
        ''' loading work and reuse the stored values.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped form of the seven file paths below, which FrameworkInitialize adds to every page
        ''' instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/CreateTheme.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(6) As String
                dependencies(0) = "~/Interface/Base/CreateTheme.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/ThemeDetails.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ASP.NET reads ScriptTimeout in seconds; this runs on every construction, not only
            ' the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False stops methods named after page events from being wired up automatically,
        ''' so any handlers must be attached explicitly.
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
        Private Function __BuildControlThemeDetails1() As interface_base_usercontrols_themedetails_ascx
            Dim __ctrl As interface_base_usercontrols_themedetails_ascx
            __ctrl = New interface_base_usercontrols_themedetails_ascx()
            Me.ThemeDetails1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "ThemeDetails1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            Dim themeDetails As interface_base_usercontrols_themedetails_ascx
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            themeDetails = Me.__BuildControlThemeDetails1()
            __parser.AddParsedSubObject(themeDetails)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createtheme_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 48
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The content is handed over as a template for the master page's
            ' ContentPlaceHolderMain, so it is built only when the master instantiates that
            ' placeholder.
            Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Depends on the constructor having already filled the shared resource and dependency
            ' fields; the resource is set first, then the tree is built, then the dependencies are
            ' added.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed constant that is returned unchanged for every instance of this page type.
            Return 960384622
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
