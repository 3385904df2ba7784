' Shows a theme grid together with an import panel that holds a file picker, an Import link button
' and a Cancel link. __BuildControlTree adds the grid and the panel as the first two children. It
' then replaces the default rendering with __Render__control1, which wraps both in a div and
' writes a ShowImportDialog script aimed at the panel's client ID. Parts of the panel's markup
' come from the string resource, so FrameworkInitialize sets the resource pointer before the tree
' is built.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_themes_ascx
        Inherits Global.Web.Base.Themes1

        ''' <summary>
        ''' Shared across instances. It is set after the first successful resource read so that
        ''' later instances skip that read.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Themes.ascx"
            If Not __initialized Then
                ' Only the first instance reads the resource; the panel's resource-based literals
                ' depend on it.
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlGrid1() As interface_base_usercontrols_grid_grid_ascx
            Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
            Grid1 = ctrl
            ' The grid is built with New, so it needs this call to join the page and build its own
            ' child controls before it is configured.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "Grid1"
            ctrl.CanAddNew = True
            ' With CanAddNew on, the add action leads to this creation page.
            ctrl.AddNewUrl = "~/Interface/Base/CreateTheme.aspx"
            ' Row clicks format this URL for each row: {0} fills themeowner and {1} fills themeid.
            ctrl.OnRowClickUrl = "~/Interface/Base/EditTheme.aspx?themeowner={0}&themeid={1}"
            ctrl.DataSourceClass = "TCAdmin.Web.Theme"
            ' The data type and its assembly are both given by name, so a misspelling fails only
            ' when the grid runs.
            ctrl.DataSourceAssembly = "TCAdmin.Web"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFile() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFile = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFile"
            ctrl.Text = "File:"
            ' The caption is assigned before view state is turned off. Because view state is off,
            ' the caption is reset to "File:" on each request.
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFileUploadTheme() As System.Web.UI.WebControls.FileUpload
            Dim ctrl As New System.Web.UI.WebControls.FileUpload()
            FileUploadTheme = ctrl
            ' No SkinID is set, so ApplyStyleSheetSkin applies only the theme's default skin for
            ' FileUpload, if one exists.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "FileUploadTheme"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonImport() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
            LinkButtonImport = ctrl
            ctrl.SkinID = "LinkButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LinkButtonImport"
            ctrl.Text = "[ Import ]"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkCancel() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkCancel = ctrl
            ctrl.SkinID = "HyperLinkCommand"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkCancel"
            ' Cancel runs the ShowImportDialog function that __Render__control1 writes after the
            ' markup. The link relies on that script being present on the page.
            ctrl.NavigateUrl = "javascript: void ShowImportDialog();"
            ctrl.Text = "[ Cancel ]"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelImport() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelImport = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelImport"
            ' The two CSS classes are the hooks that the page stylesheet and the client-side fade
            ' act on for this panel.
            ctrl.CssClass = "HiddenToolBarPopupPanel ToolBarPopupPanel"
            Dim fileLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim themeUpload As System.Web.UI.WebControls.FileUpload
            Dim importButton As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim cancelLink As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The opening block of the panel's markup comes from the shared string resource. The
            ' resource pointer must therefore already be set, which FrameworkInitialize does
            ' before building the tree.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1700, 326, True))
            fileLabel = __BuildControlLabelFile()
            parser.AddParsedSubObject(fileLabel)
            ' This literal closes the label's cell and opens the value cell that holds the file
            ' picker and the buttons.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            themeUpload = __BuildControlFileUploadTheme()
            parser.AddParsedSubObject(themeUpload)
            ' Another resource block separates the file picker from the Import button.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2026, 294, True))
            importButton = __BuildControlLinkButtonImport()
            parser.AddParsedSubObject(importButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            cancelLink = __BuildControlHyperLinkCancel()
            parser.AddParsedSubObject(cancelLink)
            ' This literal closes the last cells and the table inside the panel, leaving the
            ' panel's own tag to be closed when the panel renders.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_themes_ascx)
            Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGrid1()
            Dim importPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The grid is added first and the panel second. __Render__control1 renders them by
            ' index 0 and 1, so inserting another child ahead of them would shift which control
            ' each index renders.
            parser.AddParsedSubObject(grid)
            importPanel = __BuildControlPanelImport()
            parser.AddParsedSubObject(importPanel)
            ' With the delegate set, the children are drawn only where __Render__control1 calls
            ' RenderControl, not by the default child loop.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "<div style=""width:100%;height:100%;position:relative;"">" & vbCrLf & "    ")
            ' The grid renders inside a div that is 100% wide and high and positioned relative, so
            ' elements inside it can be positioned against that box.
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</div>" & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ShowImportDialog() {" & vbCrLf & "        TCAdmin.LayoutManager.fade('")
            ' The client ID is read at render time, so the script targets the panel's final ID,
            ' including any naming-container prefix.
            __w.Write(PanelImport.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>")
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer has to be in place before __BuildControlTree, because
            ' __BuildControlPanelImport reads resource blocks while building the panel.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
