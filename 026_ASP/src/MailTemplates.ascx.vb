' Builds a user control that lists custom mail templates in a grid and offers a popup panel for
' creating a new template based on an existing one. FrameworkInitialize first points the control
' at a string resource that is read once per type, then builds the children. Each builder method
' creates one child, stores it in the matching base-class field and returns it for adding in
' markup order. The render method writes the grid and the panel inside a wrapper div. It then
' appends a script function that calls the layout manager's fade on the panel's client ID, and the
' cancel link calls that same function.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_mailtemplates_ascx
        Inherits Web.Base.MailTemplates1

        ''' <summary>
        ''' These are shared by every instance of this type. The first constructor call reads the
        ''' string resource and sets the flag, so later instances reuse the same object instead of
        ''' reading it again.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/MailTemplates.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Gives a typed view of the request's profile. CType throws if the configured profile is
        ''' not a DefaultProfile.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not bound by their names, so any
        ''' event handling has to be attached explicitly.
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

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridMailTemplates() As interface_base_usercontrols_grid_grid_ascx
            Dim gridControl As New interface_base_usercontrols_grid_grid_ascx()
            ' The grid is stored in the base-class field before it is configured, so code there
            ' works with the same instance that is added to the tree.
            Me.GridMailTemplates = gridControl
            gridControl.InitializeAsUserControl(Me.Page)
            gridControl.ID = "GridMailTemplates"
            ' The grid gets its row type as a full type name in a string. Adding rows is off and
            ' grouping and paging are disabled, so all templates show in one unpaged list.
            gridControl.DataSourceClass = "TCAdmin.SDK.Objects.CustomMailTemplate"
            gridControl.CanAddNew = False
            gridControl.EnableGrouping = False
            gridControl.EnablePaging = False
            Return gridControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBaseTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim labelControl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelBaseTemplate = labelControl
            labelControl.SkinID = "Label"
            labelControl.ApplyStyleSheetSkin(Me.Page)
            labelControl.ID = "LabelBaseTemplate"
            labelControl.Text = "Based On:"
            ' View state is off because the caption is set here on every request and never needs
            ' to travel with the postback.
            labelControl.EnableViewState = False
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListBaseTemplates() As TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDownControl As New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListBaseTemplates = dropDownControl
            dropDownControl.SkinID = "DropDownList"
            dropDownControl.ApplyStyleSheetSkin(Me.Page)
            dropDownControl.ID = "DropDownListBaseTemplates"
            ' When items are bound, each one shows the object's Name and posts back its
            ' UniqueKeyValue, so server code receives the key of the chosen base template.
            dropDownControl.DataValueField = "UniqueKeyValue"
            dropDownControl.DataTextField = "Name"
            Return dropDownControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonNew() As TCAdmin.SDK.Web.UI.LinkButton
            Dim linkButtonControl As New TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonNew = linkButtonControl
            linkButtonControl.SkinID = "LinkButton"
            linkButtonControl.ApplyStyleSheetSkin(Me.Page)
            linkButtonControl.ID = "LinkButtonNew"
            linkButtonControl.Text = "[ New ]"
            Return linkButtonControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkCancel() As TCAdmin.SDK.Web.UI.HyperLink
            Dim hyperLinkControl As New TCAdmin.SDK.Web.UI.HyperLink()
            Me.HyperLinkCancel = hyperLinkControl
            hyperLinkControl.SkinID = "HyperLinkCommand"
            hyperLinkControl.ApplyStyleSheetSkin(Me.Page)
            hyperLinkControl.ID = "HyperLinkCancel"
            ' The link runs the client function written by __Render__control1, which fades the
            ' panel, so cancelling needs no postback.
            hyperLinkControl.NavigateUrl = "javascript: void ShowNewMailTemplateDialog();"
            hyperLinkControl.Text = "[ Cancel ]"
            Return hyperLinkControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelNewMailTemplate() As TCAdmin.SDK.Web.UI.Panel
            Dim panelControl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelNewMailTemplate = panelControl
            panelControl.ApplyStyleSheetSkin(Me.Page)
            panelControl.ID = "PanelNewMailTemplate"
            ' The panel starts with the popup classes and is brought into view only through the
            ' fade call in the emitted script.
            panelControl.CssClass = "HiddenToolBarPopupPanel ToolBarPopupPanel"
            Dim labelBaseTemplateControl As TCAdmin.SDK.Web.UI.Label
            Dim dropDownBaseTemplatesControl As TCAdmin.SDK.Web.UI.DropDownList
            Dim linkButtonNewControl As TCAdmin.SDK.Web.UI.LinkButton
            Dim hyperLinkCancelControl As TCAdmin.SDK.Web.UI.HyperLink
            Dim parser As IParserAccessor = panelControl
            ' Children are added in markup order. The leading markup comes from the shared string
            ' resource, which is why FrameworkInitialize must set the resource pointer before this
            ' method runs.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4739, 326, True))
            labelBaseTemplateControl = Me.__BuildControlLabelBaseTemplate()
            parser.AddParsedSubObject(labelBaseTemplateControl)
            ' The inline literals close and open the table cells, so the label and the list sit in
            ' separate cells. The last literal closes the remaining row and table tags.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            dropDownBaseTemplatesControl = Me.__BuildControlDropDownListBaseTemplates()
            parser.AddParsedSubObject(dropDownBaseTemplatesControl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5065, 294, True))
            linkButtonNewControl = Me.__BuildControlLinkButtonNew()
            parser.AddParsedSubObject(linkButtonNewControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            hyperLinkCancelControl = Me.__BuildControlHyperLinkCancel()
            parser.AddParsedSubObject(hyperLinkCancelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "    "))
            Return panelControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_mailtemplates_ascx)
            Dim gridControl As interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridMailTemplates()
            Dim panelControl As TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = __ctrl
            ' Child order matters here: the render method reads the grid as Controls(0) and the
            ' panel as Controls(1). Inserting another child ahead of them would make it render the
            ' wrong controls.
            parser.AddParsedSubObject(gridControl)
            panelControl = Me.__BuildControlPanelNewMailTemplate()
            parser.AddParsedSubObject(panelControl)
            ' Once a render delegate is set, default child rendering no longer happens, and the
            ' children are written only by __Render__control1 together with its wrapper markup and
            ' script.
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<div style=""width:100%;height:100%;position:relative;"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "    " & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</div>" & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ShowNewMailTemplateDialog() {" & vbCrLf & "        TCAdmin.LayoutManager.fade('")
            ' The ClientID is read at render time, so the script uses the panel's final
            ' client-side ID, including any naming-container prefix, and the fade call finds the
            ' element.
            __w.Write(Me.PanelNewMailTemplate.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>")
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The pointer has to be set before __BuildControlTree, because the panel builder reads
            ' part of its literal markup from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
