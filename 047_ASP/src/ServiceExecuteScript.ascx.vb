' Builds the content of the execute-script control: an outer header panel with a tab toolbar
' inside a div, followed by a multipage. The multipage's single page view wraps a panel that holds
' a dynamic form viewer inside a table. The builders nest: __BuildControlTree calls the container
' builder, and that builder calls the toolbar and multipage builders. Those in turn call the
' page-view, config-panel and form-viewer builders, and each child is added to its parent in
' render order. Every builder stores its control in the inherited field of the same name so the
' base class can use it. The string resource is read once per type in the constructor and bound to
' each instance in FrameworkInitialize before the tree is built.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_serviceexecutescript_ascx
    Inherits Web.GameHosting.ServiceExecuteScript

    ''' <summary>
    ''' Shared by all instances, so only the first construction reads the string resource and later
    ''' ones reuse it.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceExecuteScript.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        ' The nested user control is created directly rather than loaded by path, so
        ' InitializeAsUserControl binds it to the hosting page and runs its own initialization,
        ' which builds its control tree.
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFormViewer1() As Global.ASP.interface_base_usercontrols_dynamicforms_formviewer_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_dynamicforms_formviewer_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_dynamicforms_formviewer_ascx()
        Me.FormViewer1 = __ctrl
        ' Uses the same page binding as the toolbar, so the form viewer has its own child controls
        ' in place before it is added to the config panel.
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "FormViewer1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelConfig() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelConfig = __ctrl
        ' No SkinID is set here, unlike the other panels, so only the theme's default panel skin
        ' can apply to this one.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelConfig"
        Dim formViewer As Global.ASP.interface_base_usercontrols_dynamicforms_formviewer_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Opens the table that the literal after the form viewer closes. The viewer sits in a
        ' full-width spacer cell spanning both columns.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"" border=""0"" class=""Table"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            "))
        formViewer = Me.__BuildControlFormViewer1()
        __parser.AddParsedSubObject(formViewer)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewConfig() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewConfig = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewConfig"
        ' Marks this page view as the selected one. It is the only page view, and it matches the
        ' multipage's SelectedIndex of 0, so it is the one shown.
        __ctrl.Selected = True
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        panel = Me.__BuildControlPanelConfig()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageExecuteScript() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageExecuteScript = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageExecuteScript"
        __ctrl.SelectedIndex = 0
        ' Auto shows scrollbars only when the page content overflows the multipage area.
        __ctrl.ScrollBars = Global.Telerik.Web.UI.MultiPageScrollBars.Auto
        Dim pageView As Global.Telerik.Web.UI.RadPageView
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        pageView = Me.__BuildControlPageViewConfig()
        __parser.AddParsedSubObject(pageView)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim toolBar As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        ' The toolbar goes into the div before the multipage is added, so the tabs render above
        ' the page views.
        toolBar = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(toolBar)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        ' The multipage follows the toolbar's closing div, so reordering these adds reorders the
        ' output HTML.
        multiPage = Me.__BuildControlRadMultiPageExecuteScript()
        __parser.AddParsedSubObject(multiPage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serviceexecutescript_ascx)
        ' The container panel is the control's only direct child, and every other control hangs
        ' beneath it.
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Runs after the base initialization and before the tree is built, so the resource pointer
        ' is set whenever any child builder runs.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
