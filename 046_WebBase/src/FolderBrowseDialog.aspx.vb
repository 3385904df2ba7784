' Serves a folder-browse dialog. It runs on Dialog.master and sets IsDialog, where the other pages
' use Main.master and a PageId. The constructor sets the virtual path and, for the first instance
' only, stores the string resource and four wrapped dependencies in shared fields.
' FrameworkInitialize applies the page options and the content template, and the template holds
' one server file system browser control with BrowserMode set to 0.
Imports Web.Base
Namespace Global.ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_folderbrowsedialog_aspx
        Inherits Global.Web.Base.FolderBrowseDialog
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared flag. The first constructor sets it after both shared fields are filled, and
        ''' later constructors skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/FolderBrowseDialog.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' (3) is the upper bound, so four paths follow, including Dialog.master rather
                ' than Main.master.
                Dim dependencies(3) As String
                dependencies(0) = "~/Interface/Base/FolderBrowseDialog.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
                dependencies(2) = "~/Interface/Base/UserControls/ObjectSelection/ServerFileSystemBrowser.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Measured in seconds: 30,000,000 seconds is about 347 days per request.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Nothing comes back as Nothing, and a profile of another type raises
                ' InvalidCastException.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With False, no handler is attached just because of its method name.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServerFileSystemBrowser1() As interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx
            Dim control As New interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx()
            ' Stores the instance so page code can refer to ServerFileSystemBrowser1 after the
            ' tree is built.
            Me.ServerFileSystemBrowser1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "ServerFileSystemBrowser1"
            ' Casts the integer 0 to the ServerBrowserMode enumeration and sets it before the
            ' control is returned and added.
            control.BrowserMode = CType(0, TCAdmin.SDK.Web.FileSystemBrowser.ServerBrowserMode)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' Created inside the content template, so the browser control is built only when the
            ' master page instantiates the template.
            Dim browser As interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx = Me.__BuildControlServerFileSystemBrowser1()
            parser.AddParsedSubObject(browser)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_folderbrowsedialog_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
            ' Marks the page as a dialog through the SDK page type. Unlike the other pages, it
            ' sets no PageId.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).IsDialog = True
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' Dialog.master must hold a placeholder with the ID ContentPlaceHolderMain to receive
            ' this template.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Gives the page access to the shared string resource before __BuildControlTree runs.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A constant for this page type. ASP.NET compares it with posted view state, and a
            ' change rejects earlier view state.
            Return 827476632
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
