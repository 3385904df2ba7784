Namespace ASP
    ''' <summary>
    ''' Language list with an import panel, built from the markup ~/Interface/Base/UserControls/Languages.ascx.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_languages_ascx
        Inherits Global.Web.Base.Languages1

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Languages.ascx"
            If Not __initialized Then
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
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "Grid1"
            ctrl.DataSourceClass = "TCAdmin.SDK.Objects.Language"
            ctrl.CanAddNew = True
            ctrl.OnRowClickUrl = "~/Interface/Base/EditLanguage.aspx?langid={0}"
            ctrl.AddNewUrl = "~/Interface/Base/CreateLanguage.aspx"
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
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFileUploadLanguage() As System.Web.UI.WebControls.FileUpload
            Dim ctrl As New System.Web.UI.WebControls.FileUpload()
            FileUploadLanguage = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "FileUploadLanguage"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxUpdateifExists() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxUpdateifExists = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxUpdateifExists"
            ctrl.Text = "Update if exists"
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
            ctrl.Text = "[ Cancel ]"
            ctrl.NavigateUrl = "javascript: void ShowImportDialog();"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelImport() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelImport = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelImport"
            ctrl.CssClass = "HiddenToolBarPopupPanel ToolBarPopupPanel"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <table>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControlLabelFile())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControlFileUploadLanguage())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControlCheckBoxUpdateifExists())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"" class=""TCAdmin_VerticalSpacer""></td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""Centered"" colspan=""2"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControlLinkButtonImport())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" "))
            parser.AddParsedSubObject(__BuildControlHyperLinkCancel())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_languages_ascx)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The render method addresses children by index: 0 is the grid and 1 is the panel.
            parser.AddParsedSubObject(__BuildControlGrid1())
            parser.AddParsedSubObject(__BuildControlPanelImport())
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "<div style=""width:100%;height:100%;position:relative;"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf)
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</div>" & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ShowImportDialog() {" & vbCrLf & "        TCAdmin.LayoutManager.fade('")
            __w.Write(PanelImport.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>")
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
