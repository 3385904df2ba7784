' Builds the server controls for rows of a feature-permission table. Each feature gets a tr tagged
' with a PermissionKey attribute, holding a caption cell followed by checkbox cells. Row builders
' pass their Cells collection to a filler, which calls the cell builders in column order. Each
' cell builder calls a label or checkbox builder; that builder creates the control, stores it in a
' member of the same name, applies the Page's stylesheet skin and sets the ID, so those members
' are usable only after the builders have run. Every reseller-override cell built here has
' display:none, so its checkbox is rendered but not shown.
Imports TCAdmin.SDK

Namespace ASP
Partial Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Web.GameHosting.GamePermissions

    ''' <summary>
    ''' Builds the reseller-override cell of the CmdLineBuilder row. Its Controls end up as a
    ''' whitespace literal, the checkbox from __BuildControlCheckBoxCmdLineBuilderResellerOverride,
    ''' and another literal, in that order.
    ''' </summary>
    Private Function __BuildControl__control92() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Passing "td" to the constructor fixes the rendered tag name, so this argument alone
        ' decides that the cell renders as td rather than th.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' SetAttribute through IAttributeAccessor writes into the cell's Attributes collection,
        ' which is rendered verbatim as class="Centered". The server never interprets the value.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        ' display:none keeps the cell and its checkbox in the control tree and in the rendered
        ' form, but invisible. An input hidden only by CSS still submits its value when checked,
        ' so server code reading this checkbox sees whatever state it was rendered with.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The literal is a carriage return, a line feed and twelve spaces. It only reproduces
        ' markup indentation, so removing it changes the page source but not the layout of a
        ' centered cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        ' The checkbox is created and assigned to its member before it is parented, so the member
        ' already refers to the same instance that ends up inside this cell.
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxCmdLineBuilderResellerOverride()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the user-access checkbox of the CmdLineBuilder row and stores it in
    ''' CheckBoxCmdLineBuilderUserAccess, through which the rest of the class reaches this exact
    ''' instance after the build.
    ''' </summary>
    Private Function __BuildControlCheckBoxCmdLineBuilderUserAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxCmdLineBuilderUserAccess = __ctrl
        ' SkinID must be set before ApplyStyleSheetSkin, because that call looks up the skin named
        ' by SkinID in the page's stylesheet theme. Setting it afterwards would not re-apply
        ' anything.
        __ctrl.SkinID = "CheckBox"
        ' Skin values are applied at this point, so any property assigned after this line
        ' overrides the skin. The call relies on Page being available while the builder runs.
        __ctrl.ApplyStyleSheetSkin(Page)
        ' The ID is assigned last and differs from every other ID built here. That matters because
        ' IDs must be unique within the naming container, and the posted field name is derived
        ' from the ID.
        __ctrl.ID = "CheckBoxCmdLineBuilderUserAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the last cell of the CmdLineBuilder row, the visible user-access column. It uses the
    ''' same literal, checkbox, literal layout as the hidden override cell, only without
    ''' display:none.
    ''' </summary>
    Private Function __BuildControl__control93() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxCmdLineBuilderUserAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the CmdLineBuilder row with five cells, from __BuildControl__control89 through
    ''' __BuildControl__control93. A cell's position in the collection is its rendered column, so
    ''' swapping two calls moves a checkbox under another column.
    ''' </summary>
    Private Sub __BuildControl__control88(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = __BuildControl__control89()
        __ctrl.Add(cell)
        cell = __BuildControl__control90()
        __ctrl.Add(cell)
        cell = __BuildControl__control91()
        __ctrl.Add(cell)
        cell = __BuildControl__control92()
        __ctrl.Add(cell)
        cell = __BuildControl__control93()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' Creates the tr for the CmdLineBuilder permission and fills it through
    ''' __BuildControl__control88 before returning, so the caller receives a row that already holds
    ''' its five cells.
    ''' </summary>
    Private Function __BuildControl__control87() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' PermissionKey is not a standard HTML attribute. It is rendered as written on the tr and
        ' is readable server-side from the row's Attributes, which lets a row be found by key
        ' instead of by position.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "CmdLineBuilder")
        ' Cells is the row's own collection, so the cells the filler adds become children of this
        ' row without any further step.
        Me.__BuildControl__control88(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the caption label for the Updates row, stores it in LabelUpdates and gives it the
    ''' fixed text Updates.
    ''' </summary>
    Private Function __BuildControlLabelUpdates() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelUpdates = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelUpdates"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The caption is supplied as a parsed literal child of the label, so the words shown for
        ' this row come from this string.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Updates"))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first cell of the Updates row. It is styled FieldValue rather than Centered and
    ''' holds a leading whitespace literal and the caption label.
    ''' </summary>
    Private Function __BuildControl__control96() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelUpdates()
        __parser.AddParsedSubObject(__ctrl1)
        ' Unlike the checkbox cells, this cell gets no trailing literal, so its Controls hold
        ' exactly two children: the whitespace literal and the label.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the sub-admin-access checkbox of the Updates row and keeps it in
    ''' CheckBoxUpdatesSubAdminAccess. As with every checkbox here, the CheckBox skin is applied
    ''' before the ID is set.
    ''' </summary>
    Private Function __BuildControlCheckBoxUpdatesSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxUpdatesSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxUpdatesSubAdminAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second cell of the Updates row: the visible, centered sub-admin-access column.
    ''' </summary>
    Private Function __BuildControl__control97() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxUpdatesSubAdminAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the reseller-access checkbox of the Updates row and stores it in
    ''' CheckBoxUpdatesResellerAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxUpdatesResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxUpdatesResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxUpdatesResellerAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third cell of the Updates row, the visible reseller-access column.
    ''' </summary>
    Private Function __BuildControl__control98() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxUpdatesResellerAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the reseller-override checkbox for Updates. It is built and skinned like the visible
    ''' ones even though its cell is hidden, so it still exists and can be read through
    ''' CheckBoxUpdatesResellerOverride.
    ''' </summary>
    Private Function __BuildControlCheckBoxUpdatesResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxUpdatesResellerOverride = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxUpdatesResellerOverride"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fourth cell of the Updates row, hidden like the reseller-override cell of every row built
    ''' here.
    ''' </summary>
    Private Function __BuildControl__control99() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        ' A td with display:none takes no space, so the browser shifts the next cell left.
        ' Dropping display:none in only one row would give that row one more visible column than
        ' the rows that keep it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxUpdatesResellerOverride()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the user-access checkbox of the Updates row and stores it in
    ''' CheckBoxUpdatesUserAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxUpdatesUserAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxUpdatesUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxUpdatesUserAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fifth cell of the Updates row, the visible user-access column.
    ''' </summary>
    Private Function __BuildControl__control100() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxUpdatesUserAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds cells 96 to 100 in order: caption, sub-admin access, reseller access, hidden reseller
    ''' override, user access. Of these five cells, four are visible, so the browser lays out four
    ''' columns for this row.
    ''' </summary>
    Private Sub __BuildControl__control95(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = __BuildControl__control96()
        __ctrl.Add(cell)
        cell = __BuildControl__control97()
        __ctrl.Add(cell)
        cell = __BuildControl__control98()
        __ctrl.Add(cell)
        cell = __BuildControl__control99()
        __ctrl.Add(cell)
        cell = __BuildControl__control100()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' Creates the tr keyed Updates and fills it through __BuildControl__control95 before returning
    ''' it.
    ''' </summary>
    Private Function __BuildControl__control94() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' Each row built here carries a different PermissionKey (CmdLineBuilder, Updates,
        ' ModManager), so a lookup by key matches exactly one of them.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "Updates")
        Me.__BuildControl__control95(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the caption label for the ModManager row, stored in LabelModManager. The displayed
    ''' text Mod Manager has a space, while the label ID and the row key do not.
    ''' </summary>
    Private Function __BuildControlLabelModManager() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelModManager = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelModManager"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Mod Manager"))
        Return __ctrl
    End Function

    ''' <summary>
    ''' First cell of the ModManager row: the FieldValue caption cell, with a leading literal and no
    ''' trailing one.
    ''' </summary>
    Private Function __BuildControl__control103() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelModManager()
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the sub-admin-access checkbox for ModManager and stores it in
    ''' CheckBoxModManagerSubAdminAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxModManagerSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxModManagerSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxModManagerSubAdminAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second cell of the ModManager row, the visible sub-admin-access column.
    ''' </summary>
    Private Function __BuildControl__control104() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxModManagerSubAdminAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the reseller-access checkbox for ModManager, stored in
    ''' CheckBoxModManagerResellerAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxModManagerResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxModManagerResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxModManagerResellerAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third cell of the ModManager row, the visible reseller-access column.
    ''' </summary>
    Private Function __BuildControl__control105() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxModManagerResellerAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the reseller-override checkbox for ModManager, stored in
    ''' CheckBoxModManagerResellerOverride. It is present in every rendered page even though its
    ''' cell is hidden.
    ''' </summary>
    Private Function __BuildControlCheckBoxModManagerResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxModManagerResellerOverride = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxModManagerResellerOverride"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fourth cell of the ModManager row; display:none hides it.
    ''' </summary>
    Private Function __BuildControl__control106() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxModManagerResellerOverride()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the user-access checkbox for ModManager, stored in CheckBoxModManagerUserAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxModManagerUserAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxModManagerUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxModManagerUserAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fifth cell of the ModManager row, the visible user-access column.
    ''' </summary>
    Private Function __BuildControl__control107() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxModManagerUserAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same column order as the Updates row, so a given position holds the same kind of
    ''' checkbox in each row. For example, the third cell comes from __BuildControl__control98 in
    ''' the Updates row and from __BuildControl__control105 here, and both hold a reseller-access
    ''' checkbox.
    ''' </summary>
    Private Sub __BuildControl__control102(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell
        cell = __BuildControl__control103()
        __ctrl.Add(cell)
        cell = __BuildControl__control104()
        __ctrl.Add(cell)
        cell = __BuildControl__control105()
        __ctrl.Add(cell)
        cell = __BuildControl__control106()
        __ctrl.Add(cell)
        cell = __BuildControl__control107()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' Creates the tr keyed ModManager and fills it through __BuildControl__control102, so the row
    ''' returned already holds its five cells.
    ''' </summary>
    Private Function __BuildControl__control101() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        ' The key ModManager is rendered as written on the tr, matching the spelling used in this
        ' row's checkbox IDs.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "ModManager")
        Me.__BuildControl__control102(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the caption label for map packs, stored in LabelMapPacks. Its text, Map Pack
    ''' Installer, differs from the MapPacks name used in the IDs.
    ''' </summary>
    Private Function __BuildControlLabelMapPacks() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelMapPacks = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelMapPacks"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Map Pack Installer"))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption cell for map packs, built like the other FieldValue cells: a whitespace literal
    ''' followed by the label, with no trailing literal.
    ''' </summary>
    Private Function __BuildControl__control110() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelMapPacks()
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the sub-admin-access checkbox for map packs, stored in
    ''' CheckBoxMapPacksSubAdminAccess, with the CheckBox skin applied before the ID.
    ''' </summary>
    Private Function __BuildControlCheckBoxMapPacksSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMapPacksSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxMapPacksSubAdminAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible sub-admin-access cell for map packs, centered through both the Centered class and an
    ''' inline text-align.
    ''' </summary>
    Private Function __BuildControl__control111() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxMapPacksSubAdminAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the reseller-access checkbox for map packs, stored in
    ''' CheckBoxMapPacksResellerAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxMapPacksResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMapPacksResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxMapPacksResellerAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible reseller-access cell for map packs, the third column when the caption cell comes
    ''' first.
    ''' </summary>
    Private Function __BuildControl__control112() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxMapPacksResellerAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the reseller-override checkbox for map packs, stored in
    ''' CheckBoxMapPacksResellerOverride. Like the other override checkboxes, it is fully built even
    ''' though it is never shown.
    ''' </summary>
    Private Function __BuildControlCheckBoxMapPacksResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMapPacksResellerOverride = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxMapPacksResellerOverride"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden reseller-override cell for map packs. The inline style carries display:none, as in
    ''' every override cell here.
    ''' </summary>
    Private Function __BuildControl__control113() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxMapPacksResellerOverride()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the user-access checkbox for map packs, stored in CheckBoxMapPacksUserAccess.
    ''' </summary>
    Private Function __BuildControlCheckBoxMapPacksUserAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMapPacksUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxMapPacksUserAccess"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible user-access cell for map packs. Like every checkbox cell, it wraps its checkbox
    ''' between a leading carriage return, line feed and twelve spaces and a trailing carriage
    ''' return, line feed and eight spaces.
    ''' </summary>
    Private Function __BuildControl__control114() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxMapPacksUserAccess()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Return __ctrl
    End Function
End Class
End Namespace
