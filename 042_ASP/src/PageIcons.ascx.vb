' Renders a page-icon strip with four parts: a hidden header block holding a skinned caption
' label, a toolbar wrapped in a plain div, an empty span for extra rows, and a hidden footer div.
' FrameworkInitialize runs the base initialization and then __BuildControlTree. That method calls
' each builder in display order and appends the results between literal markup fragments. Each
' builder stores its control in an inherited field before configuring it, so base-class code can
' fill the label, toolbar and span and make the header or footer visible.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_pageicons_ascx
        Inherits Web.Base.PageIcons

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/PageIcons.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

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

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelHeader() As Global.TCAdmin.SDK.Web.UI.Label
            Dim headerLabel As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelHeader = headerLabel
            ' SkinID must be set before ApplyStyleSheetSkin, because the theme skin is chosen by
            ' that ID; in the reverse order the default skin for the label type would apply.
            CType(headerLabel, WebControls.WebControl).SkinID = "IconHeaderLabel"
            CType(headerLabel, Control).ApplyStyleSheetSkin(Me.Page)
            CType(headerLabel, Control).ID = "LabelHeader"
            Return headerLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDivHeader() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            DivHeader = div
            ' The 10px bottom margin only has an effect once the header is made visible.
            CType(div, IAttributeAccessor).SetAttribute("style", "margin-bottom:10px;")
            div.ID = "DivHeader"
            ' The header starts hidden. A hidden server control renders nothing, including the
            ' title-line wrapper and label inside it, until Visible is set to True.
            div.Visible = False
            Dim headerLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = div
            ' The IconTitleLine wrapper exists only as literal text around the label, so it cannot
            ' be reached or changed as a control.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div class=""IconTitleLine"">"))
            headerLabel = __BuildControlLabelHeader()
            parser.AddParsedSubObject(headerLabel)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadToolBarPageIcons() As Global.Telerik.Web.UI.RadToolBar
            Dim toolBar As Global.Telerik.Web.UI.RadToolBar = New Global.Telerik.Web.UI.RadToolBar()
            RadToolBarPageIcons = toolBar
            ' No SkinID is set here, so the theme's default skin for the toolbar type, if any, is
            ' applied.
            CType(toolBar, Control).ApplyStyleSheetSkin(Me.Page)
            CType(toolBar, Control).ID = "RadToolBarPageIcons"
            CType(toolBar, Global.Telerik.Web.UI.RadDataBoundControl).Skin = "TCAdminPageIcons"
            ' Turning off embedded skins stops the toolbar library from emitting its built-in skin
            ' styles, so the styles for the named custom skin must come from the site.
            CType(toolBar, Global.Telerik.Web.UI.RadDataBoundControl).EnableEmbeddedSkins = False
            ' These are names of browser-side script functions, resolved on the client when
            ' buttons are clicked; the server does not check that they exist.
            toolBar.OnClientButtonClicked = "TCAdmin.ToolBar.OnClientButtonClicked"
            toolBar.OnClientButtonClicking = "TCAdmin.ToolBar.OnClientButtonClicking"
            Return toolBar
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExtraRows() As HtmlGenericControl
            ' The span starts empty and is exposed through ExtraRows; it renders as an empty span
            ' unless children are added to it.
            Dim span As HtmlGenericControl = New HtmlGenericControl("span")
            ExtraRows = span
            span.ID = "ExtraRows"
            Return span
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDivFooter() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            DivFooter = div
            CType(div, IAttributeAccessor).SetAttribute("style", "margin-bottom:10px;")
            div.ID = "DivFooter"
            ' The footer starts hidden like the header, and it renders nothing until Visible is
            ' set to True.
            div.Visible = False
            Dim parser As IParserAccessor = div
            ' The footer's only content is a line break, so any real content must be added to it
            ' at run time.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_pageicons_ascx)
            ' Each builder runs right before its result is appended, so child order matches render
            ' order: header, wrapped toolbar, extra rows, then footer.
            Dim header As HtmlGenericControl = __BuildControlDivHeader()
            Dim toolBar As Global.Telerik.Web.UI.RadToolBar
            Dim extra As HtmlGenericControl, footer As HtmlGenericControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(header)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>"))
            toolBar = __BuildControlRadToolBarPageIcons()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf))
            extra = __BuildControlExtraRows()
            parser.AddParsedSubObject(extra)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            footer = __BuildControlDivFooter()
            parser.AddParsedSubObject(footer)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
