' Builds a user control that lists virtual servers in a grid and offers a popup panel for creating
' one on a server chosen from a selector. FrameworkInitialize points the control at a string
' resource read once per type, then builds the children. Each builder method stores its control in
' the base-class field and returns it for adding in markup order. The render method writes the
' grid and the panel inside a wrapper div. It then appends a script function that fades the panel
' by its client ID, and both the cancel link and client code can call that function.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_virtualservers_ascx
        Inherits Web.Base.VirtualServers

        ''' <summary>
        ''' These are shared by all instances. The first constructor call reads the resource and
        ''' sets the flag, so later instances reuse the same object.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/VirtualServers.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Handlers such as Page_Load are not bound by name, so events must be wired explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' CType throws unless the running application object is a global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridVirtualServers() As interface_base_usercontrols_grid_grid_ascx
            Dim gridControl As New interface_base_usercontrols_grid_grid_ascx()
            Me.GridVirtualServers = gridControl
            gridControl.InitializeAsUserControl(Me.Page)
            gridControl.ID = "GridVirtualServers"
            ' The row type is given as a full type name string. Adding is enabled and grouping is
            ' off, while paging is left at the grid's own default.
            gridControl.DataSourceClass = "TCAdmin.SDK.Objects.VirtualServer"
            gridControl.CanAddNew = True
            gridControl.EnableGrouping = False
            Return gridControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelServer() As TCAdmin.SDK.Web.UI.Label
            Dim labelControl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelServer = labelControl
            labelControl.SkinID = "Label"
            labelControl.ApplyStyleSheetSkin(Me.Page)
            labelControl.ID = "LabelServer"
            labelControl.Text = "Server:"
            labelControl.EnableViewState = False
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlServers() As interface_base_usercontrols_objectselection_servers_ascx
            Dim serversControl As New interface_base_usercontrols_objectselection_servers_ascx()
            Me.Servers = serversControl
            serversControl.InitializeAsUserControl(Me.Page)
            serversControl.ID = "Servers"
            ' With AutoPostBack off, picking a server does not post the page back, and the choice
            ' reaches the server only when the New button submits the form.
            serversControl.AutoPostBack = False
            serversControl.ShowVirtualServers = False
            Return serversControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonNew() As TCAdmin.SDK.Web.UI.LinkButton
            Dim linkButtonControl As New TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonNew = linkButtonControl
            linkButtonControl.SkinID = "LinkButton"
            linkButtonControl.ApplyStyleSheetSkin(Me.Page)
            linkButtonControl.ID = "LinkButtonNew"
            linkButtonControl.Text = "[ New ]"
            ' Only validators in the NewVirtualServer group run when this button posts back, so
            ' validators elsewhere on the page cannot block creating a virtual server.
            linkButtonControl.ValidationGroup = "NewVirtualServer"
            Return linkButtonControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkCancel() As TCAdmin.SDK.Web.UI.HyperLink
            Dim hyperLinkControl As New TCAdmin.SDK.Web.UI.HyperLink()
            Me.HyperLinkCancel = hyperLinkControl
            hyperLinkControl.SkinID = "HyperLinkCommand"
            hyperLinkControl.ApplyStyleSheetSkin(Me.Page)
            hyperLinkControl.ID = "HyperLinkCancel"
            ' The link calls the client function emitted by __Render__control1, which fades the
            ' panel without a postback.
            hyperLinkControl.NavigateUrl = "javascript: void ShowNewVirtualServerDialog();"
            hyperLinkControl.Text = "[ Cancel ]"
            Return hyperLinkControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelNewVirtualServer() As TCAdmin.SDK.Web.UI.Panel
            Dim panelControl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelNewVirtualServer = panelControl
            panelControl.ApplyStyleSheetSkin(Me.Page)
            panelControl.ID = "PanelNewVirtualServer"
            panelControl.CssClass = "HiddenToolBarPopupPanel ToolBarPopupPanel"
            Dim labelServerControl As TCAdmin.SDK.Web.UI.Label
            Dim serversControl As interface_base_usercontrols_objectselection_servers_ascx
            Dim linkButtonNewControl As TCAdmin.SDK.Web.UI.LinkButton
            Dim hyperLinkCancelControl As TCAdmin.SDK.Web.UI.HyperLink
            Dim parser As IParserAccessor = panelControl
            ' The leading markup is read from the shared string resource, so the resource pointer
            ' must already be set when this builder runs.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4119, 326, True))
            labelServerControl = Me.__BuildControlLabelServer()
            parser.AddParsedSubObject(labelServerControl)
            ' The inline literals close the caption cell and open the value cell, so the label and
            ' the server selector land in separate cells. The last literal closes the remaining
            ' row and table tags.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            serversControl = Me.__BuildControlServers()
            parser.AddParsedSubObject(serversControl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4445, 294, True))
            linkButtonNewControl = Me.__BuildControlLinkButtonNew()
            parser.AddParsedSubObject(linkButtonNewControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            hyperLinkCancelControl = Me.__BuildControlHyperLinkCancel()
            parser.AddParsedSubObject(hyperLinkCancelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "    "))
            Return panelControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_virtualservers_ascx)
            Dim gridControl As interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridVirtualServers()
            Dim panelControl As TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = __ctrl
            ' The render method reads the grid as Controls(0) and the panel as Controls(1), so
            ' these two must be added first and in this order.
            parser.AddParsedSubObject(gridControl)
            panelControl = Me.__BuildControlPanelNewVirtualServer()
            parser.AddParsedSubObject(panelControl)
            ' With the delegate set, children are rendered only by __Render__control1, not by the
            ' default child rendering.
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<div style=""width:100%;height:100%;position:relative;"">" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "</div>" & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ShowNewVirtualServerDialog() {" & vbCrLf & "        TCAdmin.LayoutManager.fade('")
            ' The ClientID is resolved at render time, so the script names the panel's actual
            ' client-side ID, including any naming-container prefix.
            __w.Write(Me.PanelNewVirtualServer.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>")
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The pointer must come before __BuildControlTree, because the panel builder reads
            ' literal markup from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
