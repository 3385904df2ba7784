' Serves the MailTemplates page. A new instance is built per request. Only the first constructor
' call reads the string resource and wraps six file paths into shared fields, and every later
' instance reuses them. FrameworkInitialize builds the tree, which sets the master page, page
' options and culture and adds a template that puts one MailTemplates user control in
' Main.master's main placeholder. This tree adds no literal text at page level after the template.
Imports Web.Base
Namespace Global.ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_mailtemplates_aspx
        Inherits Global.Web.Base.MailTemplates
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Makes the one-time setup below run once per application domain instead of once per
        ''' request.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/MailTemplates.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Index 5 is the last slot, so the array holds six paths.
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/Base/MailTemplates.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/MailTemplates.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout counts seconds, so a request may run for about 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws if Context.Profile is not a DefaultProfile.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' False means event methods are not bound by their names, so they must be attached
                ' explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMailTemplates1() As interface_base_usercontrols_mailtemplates_ascx
            Dim control As New interface_base_usercontrols_mailtemplates_ascx()
            ' Keeps the control in the MailTemplates1 field for use by page code once the tree is
            ' built.
            Me.MailTemplates1 = control
            control.InitializeAsUserControl(Me.Page)
            ' Sets the control's ID within its naming container, which FindControl and child
            ' client IDs rely on.
            control.ID = "MailTemplates1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The control sits between literals with two line breaks each, and the add order is
            ' the render order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    "))
            Dim mailTemplates As interface_base_usercontrols_mailtemplates_ascx = Me.__BuildControlMailTemplates1()
            parser.AddParsedSubObject(mailTemplates)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_mailtemplates_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 2
            ' Encrypts view state on every response.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The template builds the content only when Main.master instantiates it, into the
            ' placeholder with this ID.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The resource pointer is set after base setup and before the tree is built.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Attaches the shared dependency list to this response.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed for this type, and posted view state is checked against it, so changing it
            ' invalidates view state already issued.
            Return 1143736984
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
