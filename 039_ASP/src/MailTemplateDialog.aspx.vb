' Builds the dialog page for choosing a mail template. It uses the dialog master page and no
' string resource, since all its literal markup is inline. Its content template lays out a tab
' toolbar, a hidden field and the mail template control inside a table, then adds a script block
' rendered by __RenderRadScriptBlock1. That script links the dialog to the window that opened it:
' the template query-string value names an element in the opener page. On the first request, that
' element's value is loaded into the hidden field; when the dialog closes, it is copied back.
Namespace ASP
''' <summary>
''' The Select Mail Template Dialog
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_mailtemplatedialog_aspx
    Inherits Global.Web.GameHosting.MailTemplateDialog
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Only the file dependencies are cached. There is no string resource field, so
    ''' FrameworkInitialize sets no resource pointer.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/MailTemplateDialog.aspx"
        If Not __initialized Then
            ' Seven slots, index 0 to 6: the page, the dialog master page and five user controls,
            ' three of them object selection controls.
            Dim dependencies(6) As String
            dependencies(0) = "~/Interface/GameHosting/MailTemplateDialog.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
            dependencies(2) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/MailTemplate.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/ObjectSelection/Roles.ascx"
            dependencies(6) = "~/Interface/Base/UserControls/ObjectSelection/Variables.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' In seconds, giving about 347 days per request. It is assigned on every construction.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False means no name-based event wiring, so the base class attaches its handlers itself.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenFieldTemplate() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HiddenField()
        ' A plain server control rather than a user control, so it is tied to this page through
        ' TemplateControl. Both the base class and the rendered script use it through this field.
        Me.HiddenFieldTemplate = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "HiddenFieldTemplate"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMailTemplate1() As Global.ASP.interface_base_usercontrols_mailtemplate_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_mailtemplate_ascx()
        ' Stored for the base class, which uses it to show the selected template. It is
        ' initialised against this page before being parsed into the table.
        Me.MailTemplate1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "MailTemplate1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "RadScriptBlock1"
        ' No child markup is parsed for this block. Its rendering is delegated to
        ' __RenderRadScriptBlock1, so the script text is produced at render time from the current
        ' request.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    ''' <summary>
    ''' SetTemplateAndClose is written on every request. It copies the hidden field's value into the
    ''' opener element whose id comes from the template query string, then closes the dialog window.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "        <script type=""text/javascript"">        " & vbCrLf & "        function SetTemplateAndClose()" & vbCrLf & "        {" & vbCrLf & "            GetRadWindow().BrowserWindow.$get('")
        ' Encoded because the query value is placed inside a single-quoted script string.
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.QueryString("template")))
        __w.Write("').value = $get('")
        ' Uses ClientID rather than ID, because the browser sees the id with the naming container
        ' prefixes added.
        __w.Write(Me.HiddenFieldTemplate.ClientID)
        __w.Write("').value;" & vbCrLf & "            GetRadWindow().close();" & vbCrLf & "        }" & vbCrLf & "        " & vbCrLf & "        ")
        ' LoadTemplate is written only on the first request. It reads the opener element's value
        ' into the hidden field and submits the form, so the postback carries the current
        ' template. Because this branch is skipped on the postback, the form is not submitted
        ' again.
        If Not Me.IsPostBack Then
            __w.Write(vbCrLf & "        function LoadTemplate()" & vbCrLf & "        {" & vbCrLf & "            var template=GetRadWindow().BrowserWindow.$get('")
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.QueryString("template")))
            __w.Write("').value;" & vbCrLf & "            $get('")
            __w.Write(Me.HiddenFieldTemplate.ClientID)
            __w.Write("').value = template;" & vbCrLf & "            $get('")
            __w.Write(Me.Form.ClientID)
            ' LoadTemplate unregisters itself from the client load event, so it does not run again
            ' within the same page load.
            __w.Write("').submit();" & vbCrLf & "            Sys.Application.remove_load(LoadTemplate);" & vbCrLf & "        }" & vbCrLf & "        ")
        End If
        __w.Write(vbCrLf & "        </script>" & vbCrLf & "    ")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim toolBar As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim hiddenField As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim mailTemplate As Global.ASP.interface_base_usercontrols_mailtemplate_ascx
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBar = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(toolBar)
        ' The hidden field sits inside the first spacer cell. The mail template control follows
        ' between the two spacer rows, so its output is expected to fit the table's row structure.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <table cellspacing=""0"" cellpadding=""0"" border=""0"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">"))
        hiddenField = Me.__BuildControlHiddenFieldTemplate()
        __parser.AddParsedSubObject(hiddenField)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "            "))
        mailTemplate = Me.__BuildControlMailTemplate1()
        __parser.AddParsedSubObject(mailTemplate)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
        ' The script block is the last child of the content, and its text comes from the render
        ' delegate set when it was built.
        scriptBlock = Me.__BuildControlRadScriptBlock1()
        __parser.AddParsedSubObject(scriptBlock)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_mailtemplatedialog_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
        ' Sets the inherited IsDialog flag instead of assigning a page identifier as the main
        ' pages do.
        __ctrl.IsDialog = True
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Only registers the builder for ContentPlaceHolderMain. The toolbar, table and script are
        ' created when the dialog master page instantiates it.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The tree is built with no resource pointer set, because every literal here is inline
        ' text.
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A constant per-type hash used in view-state validation. Posted state from earlier
        ' renders depends on it staying the same.
        Return -2044605540
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
