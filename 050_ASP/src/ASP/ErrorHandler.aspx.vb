' Lays out an error page: an error message label followed by three hidden sections for the
' exception, the web exception and environment information. Each section is a heading label over a
' pre block. Every control is built inside the ContentPlaceHolderMain template and stored in a
' base class field, which is how base class code can set its text or show a section. The
' dependency list is built once per class and attached on every FrameworkInitialize.
Namespace ASP
    ''' <summary>
    ''' Read-only session access: IReadOnlySessionState extends IRequiresSessionState.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_errorhandler_aspx
        Inherits Global.Web.Base.ErrorHandler
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared guard so only the first construction builds the dependency list.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Shared wrapped dependencies, reused by every instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/ErrorHandler.aspx"
            If (interface_base_errorhandler_aspx.__initialized = False) Then
                Dim dependencies() As String
                ' String(2) has three slots: the page, its master page and the session information
                ' control.
                dependencies = New String(2) {}
                dependencies(0) = "~/Interface/Base/ErrorHandler.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                interface_base_errorhandler_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                interface_base_errorhandler_aspx.__initialized = True
            End If
            ' 30,000,000 seconds is about 347 days; this is applied on every construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Handlers are not wired by name; the base class must attach any it needs.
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

        ''' <summary>
        ''' Builds the always-rendered message label, reached through LabelErrorMessage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabelErrorMessage() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelErrorMessage = __ctrl
            __ctrl.TemplateControl = Me
            ' The skin is applied before ID and CssClass are set, so the CssClass given here
            ' replaces any skin value.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LabelErrorMessage"
            __ctrl.CssClass = "LabelOff"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabelExceptionStack() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelExceptionStack = __ctrl
            ' The skin is applied first here too, so the explicit CssClass and the fixed heading
            ' text take precedence.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LabelExceptionStack"
            __ctrl.CssClass = "LabelOff"
            __ctrl.Text = "Exception:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlExceptionDetails() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
            ' Passing the tag name pre makes HtmlGenericControl render a pre element, which keeps
            ' line breaks and indentation in text such as a stack trace.
            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("pre")
            Me.ExceptionDetails = __ctrl
            __ctrl.ID = "ExceptionDetails"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the exception section and stores it in PlaceHolderException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPlaceHolderException() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
            __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderException = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PlaceHolderException"
            ' Hidden by default, so the heading and pre block render only if something sets
            ' Visible to True.
            __ctrl.Visible = False
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Children are added in render order: an opening div with a 25px top margin, the
            ' heading label, the closing div, then the pre block.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div style=""margin-top:25px;"">"))
            __ctrl1 = Me.__BuildControlLabelExceptionStack()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "        "))
            __ctrl2 = Me.__BuildControlExceptionDetails()
            __parser.AddParsedSubObject(__ctrl2)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the heading for the web exception section, with the skin applied before CssClass
        ''' so the class set here wins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabelWebExceptionStack() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelWebExceptionStack = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LabelWebExceptionStack"
            __ctrl.CssClass = "LabelOff"
            __ctrl.Text = "Web Exception:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlWebExceptionDetails() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
            ' Second pre block, reached through WebExceptionDetails.
            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("pre")
            Me.WebExceptionDetails = __ctrl
            __ctrl.ID = "WebExceptionDetails"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same structure as the exception section, with its own label and pre block, stored in
        ''' PlaceHolderWebException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPlaceHolderWebException() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
            __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderWebException = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PlaceHolderWebException"
            ' Hidden on its own flag, so the exception and web exception sections can appear in
            ' any combination, including neither.
            __ctrl.Visible = False
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div style=""margin-top:25px;"">"))
            __ctrl1 = Me.__BuildControlLabelWebExceptionStack()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "        "))
            __ctrl2 = Me.__BuildControlWebExceptionDetails()
            __parser.AddParsedSubObject(__ctrl2)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Label2 is the heading for the environment section.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlLabel2() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.Label2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label2"
            __ctrl.CssClass = "LabelOff"
            __ctrl.Text = "Environment Information:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the pre block for environment details, reached through VersionDetails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlVersionDetails() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("pre")
            Me.VersionDetails = __ctrl
            __ctrl.ID = "VersionDetails"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the environment section, stored in PlaceHolderVersionInformation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPlaceHolderVersionInformation() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
            __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderVersionInformation = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PlaceHolderVersionInformation"
            ' Also hidden until something shows it.
            __ctrl.Visible = False
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div style=""margin-top:25px;"">"))
            __ctrl1 = Me.__BuildControlLabel2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "        "))
            __ctrl2 = Me.__BuildControlVersionDetails()
            __parser.AddParsedSubObject(__ctrl2)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the whole content region inside the container passed in by the template builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl2, __ctrl3, __ctrl4 As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The outer div offsets everything by 25px top and left. The message label sits in its
            ' own inner div and renders whenever the page does, unlike the three sections.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div style=""margin-top:25px;margin-left:25px;"">" & vbCrLf & "    <div>"))
            __ctrl1 = Me.__BuildControlLabelErrorMessage()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "    "))
            __ctrl2 = Me.__BuildControlPlaceHolderException()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __ctrl3 = Me.__BuildControlPlaceHolderWebException()
            __parser.AddParsedSubObject(__ctrl3)
            ' Section order on screen is exception, web exception, then environment information;
            ' reordering these calls reorders the output.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    "))
            __ctrl4 = Me.__BuildControlPlaceHolderVersionInformation()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_errorhandler_aspx)
            __ctrl.Title = ""
            ' No PageId is assigned on this page, so it keeps whatever value the base class holds.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The template is only registered here; every field above stays Nothing until the
            ' master page instantiates it.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' Base setup, then the tree, then the dependencies; the tree must exist before the
            ' master page is applied.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(interface_base_errorhandler_aspx.__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant, distinct from the other page classes here.
            Return -2060906444
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Request processing is entirely the base class's.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
