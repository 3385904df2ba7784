' Builds a map pack installation form inside a header panel that holds a one-tab strip and a
' toolbar. Below them, a multipage with a single page view holds a table with a map pack
' drop-down, a comments row, a checkable map list and an overwrite checkbox. The table mixes
' literal HTML strings with server-side rows and cells, so the literal pieces must open and close
' tags in step with the server controls placed between them. Every named control is stored in an
' inherited field, which lets the code-behind fill the drop-down and list and show or hide the tab
' and rows. After the tree, an inline script supplies the client handler named by the map list.
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports Web.GameHosting

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_servicemaps_ascx
    Inherits Global.Web.GameHosting.ServiceMaps1

    ''' <summary>
    ''' Shared across all instances, so the resource is read only by the first instance built in the
    ''' process; the panel builder slices its literal markup from this resource.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceMaps.ascx"
        If Not __initialized Then
            ' The flag is set only after the read returns, so if the read throws, the next
            ' instance tries again.
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabMapPacks() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabMapPacks = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Map Packs"
        ctrl.PageViewID = "PageViewMapPacks"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabMapPacks")
        ' The tab is built hidden while its strip stays visible, so the code-behind must set this
        ' field's Visible to show it.
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabMapPacks()
        __ctrl.Add(tab)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripMapPacks() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripMapPacks = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripMapPacks"
        ' Must equal the ID set in __BuildControlRadMultiPageMapPacks; the tab's PageViewID must
        ' likewise equal the ID in __BuildControlPageViewMapPacks.
        ctrl.MultiPageID = "RadMultiPageMapPacks"
        ctrl.SelectedIndex = 0
        ' Only one tab is added, so SelectedIndex 0 is the only valid index.
        Me.__BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        ' Unlike the toolbar in the file system permissions control, this one keeps its default
        ' top border.
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMapPack() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMapPack = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMapPack"
        ctrl.Text = "Map Pack:"
        ' The caption text is set again on every request when the tree is rebuilt, so view state
        ' for it is switched off.
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMapPack() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListMapPack = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListMapPack"
        ' Each change of selection posts the page back at once, so the server can react to the
        ' newly chosen map pack.
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "Select the map pack to install."
        ' Binding reads the Name and MapPackId members of each data item for the text and value; a
        ' source without them fails at data binding.
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "MapPackId"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelComments() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelComments = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelComments"
        ctrl.Text = "Comments:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The name cell carries the FieldName Top classes, while its partner value cell in
        ' __BuildControl__control5 uses FieldValue.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelComments()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCommentsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCommentsDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCommentsDisplay"
        ' With HtmlEncode off, whatever text the code-behind assigns is written out as markup
        ' rather than as encoded text.
        ctrl.HtmlEncode = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCommentsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Cells are added name first, then value, which gives the two columns their left-to-right
        ' order.
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control5()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRComments() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        ' Made a server-side row so the code-behind can hide the whole comments row as a single
        ' unit.
        Me.TRComments = ctrl
        ctrl.ID = "TRComments"
        Me.__BuildControl__control3(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMapList() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMapList = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMapList"
        ctrl.Text = "Maps:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMapList()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxMapList() As Global.Telerik.Web.UI.RadListBox
        Dim ctrl As New Global.Telerik.Web.UI.RadListBox()
        Me.ListBoxMapList = ctrl
        ctrl.SkinID = "RadListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ListBoxMapList"
        ' With CheckBoxes on, the client handler named on the next line toggles an item's box when
        ' the item is selected. That function is defined by the script appended in
        ' __BuildControlTree, so the two names must stay the same.
        ctrl.CheckBoxes = True
        ctrl.OnClientSelectedIndexChanged = "mapListItemClicked"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        ' The wrapping div caps the list at 300px high and scrolls it vertically, so a long map
        ' list does not stretch the form.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div style=""max-height:300px;overflow-y:auto;background-color:white;"">" & vbCrLf & "                            "))
        Dim listBox As Global.Telerik.Web.UI.RadListBox = Me.__BuildControlListBoxMapList()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control8()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRMapList() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRMapList = ctrl
        ctrl.ID = "TRMapList"
        Me.__BuildControl__control6(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxOverwriteFiles() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        ' Unlike the other controls here, the checkbox sets no SkinID, so ApplyStyleSheetSkin
        ' applies the theme's default checkbox skin.
        Me.CheckBoxOverwriteFiles = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxOverwriteFiles"
        ctrl.Text = "Overwrite existing files"
        ctrl.ToolTip = "Overwrite files if they already exist. If this option is checked the service will be stopped while the maps pack is installed."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelMapPacks() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelMapPacks = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelMapPacks"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        ' The markup before the label is a slice of the shared string resource read in the
        ' constructor. It only works because FrameworkInitialize sets the resource pointer before
        ' building the tree.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15217, 311, True))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMapPack()
        parser.AddParsedSubObject(label)
        ' This literal closes the cell that holds the label and opens the value cell for the
        ' drop-down; the closing td has no matching opening tag in this method.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListMapPack()
        parser.AddParsedSubObject(dropDown)
        ' Closes the drop-down row, so the server-side comments row that follows starts as a
        ' sibling row in the same table.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        Dim commentsRow As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRComments()
        parser.AddParsedSubObject(commentsRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim mapListRow As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRMapList()
        parser.AddParsedSubObject(mapListRow)
        ' The name cell here is left empty, so the overwrite checkbox lines up under the value
        ' column.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim overwriteBox As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxOverwriteFiles()
        parser.AddParsedSubObject(overwriteBox)
        ' Adds a spacer row spanning both columns and closes the table that was opened before the
        ' map pack label.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewMapPacks() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewMapPacks = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewMapPacks"
        ' The only view in the multipage; Selected and the multipage's SelectedIndex 0 both show
        ' it by default.
        ctrl.Selected = True
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelMapPacks()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageMapPacks() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageMapPacks = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageMapPacks"
        ctrl.SelectedIndex = 0
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim pageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewMapPacks()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripMapPacks()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        ' The first div closes around the tab strip and toolbar, and a second div with display
        ' block opens to hold the multipage.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageMapPacks()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicemaps_ascx)
        ' The container panel is the first server child of this control; the script literal is
        ' added after it as a sibling.
        Dim container As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(container)
        ' The handler flips the checked state of the selected item. For example, an unchecked item
        ' that is clicked reads get_checked() as false and is then set to true, so clicking an
        ' item's text acts like clicking its box.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function mapListItemClicked(sender, args) {" & vbCrLf & vbCrLf & "        var i = args.get_item();" & vbCrLf & "        i.set_checked(!i.get_checked());" & vbCrLf & "    } " & vbCrLf & "</script>"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The pointer must be set before __BuildControlTree runs, because
        ' CreateResourceBasedLiteralControl in the panel builder reads from it; reversing these
        ' two lines would build that literal with no resource set.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
