' Builds the child controls of a user-actions panel and renders them as table rows.
' FrameworkInitialize first points the control at its shared string resource, then calls
' __BuildControlTree, which adds ten top-level children in a fixed order. It then installs
' __RenderUserActions, which renders those children by index between literal table markup. Each
' builder creates one control and stores it in an inherited field so the base class can reach it,
' applies the page skin, sets the ID and text, and nests the control in its parent through
' IParserAccessor.AddParsedSubObject. Two placeholders each group an action-row pair with spacer
' rows: the suspend actions in one and the enable actions in the other.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_usercontrols_useractions_ascx
    Inherits Web.Base.UserActions

    ''' <summary>
    ''' Shared by every instance of this type. It turns true after the first constructor has read
    ''' the string resource, so later instances skip the read and reuse __stringResource.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the resource object read by the first instance. FrameworkInitialize passes it to
    ''' SetStringResourcePointer for every instance, so it must be loaded before any instance
    ''' initializes.
    ''' </summary>
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The base constructor runs first, so the inherited fields that the builders later assign
        ' already exist on the object.
        MyBase.New()
        ' Gives the control its app-relative location. Relative URLs inside it, such as the "~/"
        ' NavigateUrl of the delete link, resolve against this path.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserActions.ascx"
        ' Only the first construction reads the resource. With the flag already true, the
        ' constructor only sets the path.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSendEmail() As TCAdmin.SDK.Web.UI.Label
        ' The control is stored in the inherited field before it is configured, so the base class
        ' sees the same instance that ends up in the tree. SkinID is set before
        ' ApplyStyleSheetSkin because the skin lookup uses it. With view state off, the label text
        ' comes from this builder on every request rather than from posted state.
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelSendEmail = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSendEmail"
        label.Text = "Send Email:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListEmailTemplates() As TCAdmin.SDK.Web.UI.DropDownList
        ' Items are not created here; they come from data binding. Each bound object must expose a
        ' "Name" property, used as the visible text, and a "UniqueKeyValue" property, used as the
        ' item value. View state is left on, unlike most controls here, so bound items and the
        ' selection survive a postback.
        Dim dropDown As New TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListEmailTemplates = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListEmailTemplates"
        dropDown.DataTextField = "Name"
        dropDown.DataValueField = "UniqueKeyValue"
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSendEmail() As TCAdmin.SDK.Web.UI.LinkButton
        ' This button keeps view state and has no ConfirmMessage, unlike the suspend, enable and
        ' two-step buttons.
        Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonSendEmail = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonSendEmail"
        button.Text = "[ Send ]"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSuspendUser() As TCAdmin.SDK.Web.UI.LinkButton
        ' Every action button follows the same order: create, store in the field, skin, ID, then
        ' texts. Changing SkinID after ApplyStyleSheetSkin would have no effect on the skin
        ' already applied.
        Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonSuspendUser = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.EnableViewState = False
        button.ID = "LinkButtonSuspendUser"
        ' The prompt text is set on the custom LinkButton. How it reaches the browser depends on
        ' that class, not on this file.
        button.ConfirmMessage = "Are you sure you want to suspend this user?"
        button.Text = "[ Suspend User ]"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellSuspendUser() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Every table cell here is built as a plain "td". The class attribute goes through
        ' IAttributeAccessor, so it renders verbatim as class="FieldValue".
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim button As TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonSuspendUser()
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' The button becomes the cell's only child, at index 0 of cell.Controls. Compare
        ' __BuildControlCellSuspendAll, whose button sits at index 1.
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSuspendDescription() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' The description text is fixed here. With view state off, any text set on this label at
        ' run time lasts for that request only.
        Me.LabelSuspendDescription = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSuspendDescription"
        label.EnableViewState = False
        label.Text = "Suspend this user only. Sub users and services will not be affected."
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellSuspendDescription() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        ' Same pattern as the button cell: one label as the cell's only content.
        Dim label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSuspendDescription()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsUserSuspendUser(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim buttonCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellSuspendUser()
        cells.Add(buttonCell)
        Dim descriptionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellSuspendDescription()
        cells.Add(descriptionCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUserSuspendUser() As System.Web.UI.HtmlControls.HtmlTableRow
        ' The row's ID and field let the base class address the whole suspend-user row, for
        ' example to change its visibility, without touching its cells.
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRUserSuspendUser = row
        row.ID = "TRUserSuspendUser"
        Me.__BuildControlCellsUserSuspendUser(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellBelowUserSuspendUser() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' A spacer cell with no children. ColSpan 2 makes it span both columns of the action rows
        ' above it.
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsBelowUserSuspendUser(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Spacer rows hold exactly one cell, matching the two-column layout through ColSpan rather
        ' than through two cells.
        Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellBelowUserSuspendUser()
        cells.Add(spacerCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowUserSuspendUser() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Each action row is followed by its own named spacer row, so hiding an action row can
        ' hide its spacer too.
        Me.TRBelowUserSuspendUser = row
        row.ID = "TRBelowUserSuspendUser"
        Me.__BuildControlCellsBelowUserSuspendUser(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSuspendAll() As TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
        ' Same shape as the suspend-user button, with a broader prompt and text covering sub users
        ' and services.
        Me.LinkButtonSuspendAll = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonSuspendAll"
        button.EnableViewState = False
        button.ConfirmMessage = "Are you sure you want to suspend this user, sub users and services?"
        button.Text = "[ Suspend All ]"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellSuspendAll() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim button As TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' A whitespace LiteralControl (a line break and twelve spaces) is added before the button.
        ' This makes the literal child 0 and the button child 1, so code that finds this button by
        ' position must allow for the offset.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        button = Me.__BuildControlLinkButtonSuspendAll()
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSuspendAllDescription() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' The wording contrasts with LabelSuspendDescription: this action covers sub users and
        ' services, not just the user.
        Me.LabelSuspendAllDescription = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSuspendAllDescription"
        label.EnableViewState = False
        label.Text = "Suspend this user, sub users, and all related services."
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellSuspendAllDescription() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' The same leading whitespace literal is used here, putting the label at index 1 of this
        ' cell.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelSuspendAllDescription()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsUserSuspendAll(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Column order matches the suspend-user row: button cell first, description cell second.
        Dim buttonCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellSuspendAll()
        cells.Add(buttonCell)
        Dim descriptionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellSuspendAllDescription()
        cells.Add(descriptionCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUserSuspendAll() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Stored so the base class can reach the suspend-all row independently of the suspend-user
        ' row.
        Me.TRUserSuspendAll = row
        row.ID = "TRUserSuspendAll"
        Me.__BuildControlCellsUserSuspendAll(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellBelowUserSuspendAll() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Identical to the other spacer cells; only the containing row's ID differs.
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsBelowUserSuspendAll(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellBelowUserSuspendAll()
        cells.Add(spacerCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowUserSuspendAll() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' This spacer row is the last of the four rows in the active placeholder.
        Me.TRBelowUserSuspendAll = row
        row.ID = "TRBelowUserSuspendAll"
        Me.__BuildControlCellsBelowUserSuspendAll(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderActive() As System.Web.UI.WebControls.PlaceHolder
        ' Collects the suspend rows in display order: suspend-user row, its spacer, suspend-all
        ' row, its spacer. Hiding this placeholder hides all four rows at once, since children of
        ' an invisible control do not render.
        Dim holder As New System.Web.UI.WebControls.PlaceHolder()
        Me.PlaceHolderActive = holder
        holder.ID = "PlaceHolderActive"
        Dim suspendUserRow As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRUserSuspendUser()
        Dim belowSuspendUserRow, suspendAllRow, belowSuspendAllRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As System.Web.UI.IParserAccessor = holder
        ' The first row is built before the parser variable exists but is added first, so it still
        ' becomes child 0 of the placeholder.
        parser.AddParsedSubObject(suspendUserRow)
        belowSuspendUserRow = Me.__BuildControlTRBelowUserSuspendUser()
        parser.AddParsedSubObject(belowSuspendUserRow)
        suspendAllRow = Me.__BuildControlTRUserSuspendAll()
        parser.AddParsedSubObject(suspendAllRow)
        belowSuspendAllRow = Me.__BuildControlTRBelowUserSuspendAll()
        parser.AddParsedSubObject(belowSuspendAllRow)
        Return holder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonEnableUser() As TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
        ' Mirrors the suspend-user button. It lives in the inactive placeholder rather than the
        ' active one.
        Me.LinkButtonEnableUser = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.EnableViewState = False
        button.ID = "LinkButtonEnableUser"
        button.ConfirmMessage = "Are you sure you want to enable this user?"
        button.Text = "[ Enable User ]"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellEnableUser() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        ' Like the suspend-user cell, the button is the only child here, with no leading literal.
        Dim button As TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonEnableUser()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelEnableDescription() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' Description for the single-user enable action. View state is off, so the text is
        ' restored from this builder each request.
        Me.LabelEnableDescription = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelEnableDescription"
        label.EnableViewState = False
        label.Text = "Enable this user only. Sub users and services will not be affected."
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellEnableDescription() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' This literal carries sixteen spaces rather than twelve. It only affects the rendered
        ' whitespace, but it still shifts the label to index 1.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        label = Me.__BuildControlLabelEnableDescription()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsUserEnableUser(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Button cell first, then description cell, matching every other action row.
        Dim buttonCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellEnableUser()
        cells.Add(buttonCell)
        Dim descriptionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellEnableDescription()
        cells.Add(descriptionCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUserEnableUser() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Stored so the base class can address the enable-user row.
        Me.TRUserEnableUser = row
        row.ID = "TRUserEnableUser"
        Me.__BuildControlCellsUserEnableUser(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellBelowUserEnableUser() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' A two-column spacer, the same as those under the suspend rows.
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsBelowUserEnableUser(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellBelowUserEnableUser()
        cells.Add(spacerCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowUserEnableUser() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Spacer row following the enable-user row inside the inactive placeholder.
        Me.TRBelowUserEnableUser = row
        row.ID = "TRBelowUserEnableUser"
        Me.__BuildControlCellsBelowUserEnableUser(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonEnableAll() As TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
        ' Mirrors the suspend-all button, for enabling the user, sub users and services.
        Me.LinkButtonEnableAll = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonEnableAll"
        button.EnableViewState = False
        button.ConfirmMessage = "Are you sure you want to enable this user, sub users and services?"
        button.Text = "[ Enable All ]"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellEnableAll() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim button As TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' The leading whitespace literal puts the button at index 1 of this cell.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        button = Me.__BuildControlLinkButtonEnableAll()
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelEnableAllDescription() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' Wording parallels LabelSuspendAllDescription, for the enable direction.
        Me.LabelEnableAllDescription = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelEnableAllDescription"
        label.EnableViewState = False
        label.Text = "Enable this user, sub users, and all related services."
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellEnableAllDescription() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' Again a leading literal, so the label is child 1.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        label = Me.__BuildControlLabelEnableAllDescription()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsUserEnableAll(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Adds the two cells of the enable-all row in column order.
        Dim buttonCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellEnableAll()
        cells.Add(buttonCell)
        Dim descriptionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellEnableAllDescription()
        cells.Add(descriptionCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUserEnableAll() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Stored so the base class can address the enable-all row.
        Me.TRUserEnableAll = row
        row.ID = "TRUserEnableAll"
        Me.__BuildControlCellsUserEnableAll(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellBelowUserEnableAll() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Final spacer cell of the inactive group, spanning both columns.
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsBelowUserEnableAll(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellBelowUserEnableAll()
        cells.Add(spacerCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowUserEnableAll() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' The last row added to the inactive placeholder.
        Me.TRBelowUserEnableAll = row
        row.ID = "TRBelowUserEnableAll"
        Me.__BuildControlCellsBelowUserEnableAll(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderInactive() As System.Web.UI.WebControls.PlaceHolder
        ' Built the same way as PlaceHolderActive, but with the enable rows. Both placeholders are
        ' always added to the tree; which one shows depends on their Visible settings made outside
        ' this file.
        Dim holder As New System.Web.UI.WebControls.PlaceHolder()
        Me.PlaceHolderInactive = holder
        holder.ID = "PlaceHolderInactive"
        Dim enableUserRow As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRUserEnableUser()
        Dim belowEnableUserRow, enableAllRow, belowEnableAllRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As System.Web.UI.IParserAccessor = holder
        ' Child order inside the placeholder is its render order: enable-user, spacer, enable-all,
        ' spacer.
        parser.AddParsedSubObject(enableUserRow)
        belowEnableUserRow = Me.__BuildControlTRBelowUserEnableUser()
        parser.AddParsedSubObject(belowEnableUserRow)
        enableAllRow = Me.__BuildControlTRUserEnableAll()
        parser.AddParsedSubObject(enableAllRow)
        belowEnableAllRow = Me.__BuildControlTRBelowUserEnableAll()
        parser.AddParsedSubObject(belowEnableAllRow)
        Return holder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonDisableTwoStep() As TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
        ' The two-step button is not inside either placeholder. It is a top-level child, so its
        ' visibility is governed by its own row, TRDisableTwoStep.
        Me.LinkButtonDisableTwoStep = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonDisableTwoStep"
        button.EnableViewState = False
        button.ConfirmMessage = "Are you sure you want to disable two-step verification for this user?"
        button.Text = "[ Disable Two-Step ]"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellDisableTwoStep() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim button As TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' A leading whitespace literal, so the button is child 1 of this cell.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        button = Me.__BuildControlLinkButtonDisableTwoStep()
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDisableTwoStep() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' Description shown beside the disable two-step button.
        Me.LabelDisableTwoStep = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelDisableTwoStep"
        label.EnableViewState = False
        label.Text = "Disable two-step verification in case the user can't log in."
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellDisableTwoStepDescription() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        ' No leading literal here, so the label is child 0 of its cell.
        Dim label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDisableTwoStep()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsDisableTwoStep(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Two cells in column order: button, then description.
        Dim buttonCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellDisableTwoStep()
        cells.Add(buttonCell)
        Dim descriptionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellDisableTwoStepDescription()
        cells.Add(descriptionCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRDisableTwoStep() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' A top-level row, added directly to this control by __BuildControlTree rather than
        ' through a placeholder.
        Me.TRDisableTwoStep = row
        row.ID = "TRDisableTwoStep"
        Me.__BuildControlCellsDisableTwoStep(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellBelowDisableTwoStep() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Spacer cell under the two-step row.
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsBelowDisableTwoStep(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellBelowDisableTwoStep()
        cells.Add(spacerCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowDisableTwoStep() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' A top-level spacer row, rendered as child 6 by __RenderUserActions.
        Me.TRBelowDisableTwoStep = row
        row.ID = "TRBelowDisableTwoStep"
        Me.__BuildControlCellsBelowDisableTwoStep(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkDelete() As TCAdmin.SDK.Web.UI.HyperLink
        Dim link As New TCAdmin.SDK.Web.UI.HyperLink()
        ' Delete is a plain hyperlink, not a postback button. It navigates to a separate page and
        ' carries no confirm prompt.
        Me.HyperLinkDelete = link
        link.SkinID = "HyperLinkCommand"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkDelete"
        ' The query string holds the $[SelectedUser.UserId] token exactly as written; nothing in
        ' this file substitutes it.
        link.NavigateUrl = "~/Interface/Base/DeleteUser.aspx?userid=$[SelectedUser.UserId]"
        link.EnableViewState = False
        link.Text = "[ Delete ]"
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellDelete() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim link As TCAdmin.SDK.Web.UI.HyperLink
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' A leading whitespace literal, so the link is child 1 of this cell.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        link = Me.__BuildControlHyperLinkDelete()
        parser.AddParsedSubObject(link)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteDescription() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' The wide wording covers sub users and services. LabelDeleteDescription2 holds the
        ' narrower wording.
        Me.LabelDeleteDescription = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelDeleteDescription"
        label.EnableViewState = False
        label.Text = "Delete this user, sub users, and services."
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteDescription2() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelDeleteDescription2 = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelDeleteDescription2"
        label.EnableViewState = False
        ' Starts hidden. Its text is a child LiteralControl rather than the Text property, and a
        ' Label with child controls renders those children. It shows "Delete this user." only
        ' after something sets Visible to True.
        label.Visible = False
        Dim parser As System.Web.UI.IParserAccessor = label
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Delete this user."))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellDeleteDescription() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Holds both delete descriptions side by side: child 0 is the wide one and child 1 the
        ' hidden narrow one. Toggling their Visible values switches which text appears.
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim descriptionLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDeleteDescription()
        Dim descriptionLabel2 As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(descriptionLabel)
        descriptionLabel2 = Me.__BuildControlLabelDeleteDescription2()
        parser.AddParsedSubObject(descriptionLabel2)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsUserDelete(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The link cell comes first, then the description cell, keeping the two-column layout.
        Dim linkCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellDelete()
        cells.Add(linkCell)
        Dim descriptionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellDeleteDescription()
        cells.Add(descriptionCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUserDelete() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' A top-level row, rendered as child 7 of this control.
        Me.TRUserDelete = row
        row.ID = "TRUserDelete"
        Me.__BuildControlCellsUserDelete(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellBelowUserDelete() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Spacer cell under the delete row.
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsBelowUserDelete(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellBelowUserDelete()
        cells.Add(spacerCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowUserDelete() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' The last spacer row, rendered as child 8, just before the message row that
        ' __RenderUserActions writes itself.
        Me.TRBelowUserDelete = row
        row.ID = "TRBelowUserDelete"
        Me.__BuildControlCellsBelowUserDelete(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As TCAdmin.SDK.Web.UI.Message
        ' No text is set here; the message starts empty and is filled at run time by code that
        ' holds the Message1 field.
        Dim message As New TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = message
        message.SkinID = "Message"
        message.ApplyStyleSheetSkin(Me.Page)
        message.ID = "Message1"
        Return message
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As interface_base_usercontrols_useractions_ascx)
        Dim sendEmailLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSendEmail()
        Dim message As TCAdmin.SDK.Web.UI.Message
        Dim templates As TCAdmin.SDK.Web.UI.DropDownList
        Dim sendButton As TCAdmin.SDK.Web.UI.LinkButton
        Dim activeHolder, inactiveHolder As System.Web.UI.WebControls.PlaceHolder
        Dim disableTwoStepRow, belowDisableTwoStepRow, deleteRow, belowDeleteRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' No whitespace literals are added between top-level children, so each control lands at
        ' exactly the index listed above.
        parser.AddParsedSubObject(sendEmailLabel)
        templates = Me.__BuildControlDropDownListEmailTemplates()
        parser.AddParsedSubObject(templates)
        sendButton = Me.__BuildControlLinkButtonSendEmail()
        parser.AddParsedSubObject(sendButton)
        activeHolder = Me.__BuildControlPlaceHolderActive()
        parser.AddParsedSubObject(activeHolder)
        inactiveHolder = Me.__BuildControlPlaceHolderInactive()
        parser.AddParsedSubObject(inactiveHolder)
        disableTwoStepRow = Me.__BuildControlTRDisableTwoStep()
        parser.AddParsedSubObject(disableTwoStepRow)
        belowDisableTwoStepRow = Me.__BuildControlTRBelowDisableTwoStep()
        parser.AddParsedSubObject(belowDisableTwoStepRow)
        deleteRow = Me.__BuildControlTRUserDelete()
        parser.AddParsedSubObject(deleteRow)
        belowDeleteRow = Me.__BuildControlTRBelowUserDelete()
        parser.AddParsedSubObject(belowDeleteRow)
        message = Me.__BuildControlMessage1()
        parser.AddParsedSubObject(message)
        ' Replaces default child rendering with __RenderUserActions. From then on, a top-level
        ' child appears only if that method renders its index.
        ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderUserActions))
    End Sub

    ''' <summary>
    ''' Writes only tr elements, with no table tag, so the output is valid only inside a table
    ''' supplied by the container. The first row and its spacer row are pure literal markup around
    ''' children 0 to 2. The last row centers child 9 across both columns.
    ''' </summary>
    Private Sub __RenderUserActions(ByVal writer As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        writer.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldValue"">")
        ' The email label goes in the first column by itself.
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">")
        ' The template list and send button share the second column, separated by one non-breaking
        ' space.
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write("&nbsp;")
        parameterContainer.Controls(2).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf & "    </tr>" & vbCrLf & "    ")
        ' Children 3 and 4 are the two placeholders. An invisible placeholder's RenderControl
        ' writes nothing, so only the whitespace literals around it remain.
        parameterContainer.Controls(3).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(4).RenderControl(writer)
        writer.Write(vbCrLf & "    " & vbCrLf & "    ")
        ' Children 5 to 8 are the two-step and delete rows with their spacers, each rendering its
        ' own tr through the standard HtmlTableRow rendering.
        parameterContainer.Controls(5).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(6).RenderControl(writer)
        writer.Write(vbCrLf & vbCrLf & "    ")
        parameterContainer.Controls(7).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(8).RenderControl(writer)
        writer.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""Centered"" colspan=""2"">" & vbCrLf & "            ")
        ' The message control is wrapped in a literal row whose single cell spans both columns.
        parameterContainer.Controls(9).RenderControl(writer)
        writer.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The pointer uses the shared object loaded by the first constructor, with offset 0.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Me is both the builder and the parent: every top-level child is added to this control's
        ' own Controls collection.
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
