#Region "Imports"
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
#End Region

Namespace ASP
    ''' <summary>
    ''' Token edit form for a grid row; it fills control fields declared on TeamSpeakTokenEdit.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_grid_teamspeaktokenedit_ascx
        Inherits Global.Web.GameHosting.TeamSpeakTokenEdit

        ''' <summary>
        ''' Shared by every instance of this control; the constructor sets it on the first
        ''' construction and it then stays True for the rest of the application domain's life.
        ''' </summary>
        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Ties the control to its .ascx location, so relative paths and the theme are resolved
            ' from the Grid folder rather than from the hosting page's folder.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Grid/TeamSpeakTokenEdit.ascx"
            ' Only the first construction enters this block; later instances see the shared flag
            ' already True.
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' DirectCast throws InvalidCastException if the configured profile is not a
        ''' DefaultProfile; a null profile passes through as Nothing.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return DirectCast(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off the automatic binding of Page_Load-style methods by name, so
        ''' any handlers in the base class must be attached explicitly to run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Casts the running HttpApplication to the site's global_asax type and throws if the
        ''' application object is of another type.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return DirectCast(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelToken() As TCAdmin.SDK.Web.UI.Label
            ' Each builder creates its control and assigns it to the matching field declared on
            ' the base class before configuring it, so base-class code works on the same instance
            ' that is placed in the tree.
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelToken = ctrl
            ' SkinID must be set before ApplyStyleSheetSkin, because that call looks up the skin
            ' by this ID; set afterwards, the named skin would not be applied.
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelToken"
            ' The caption is fixed here and rebuilt on every request, so keeping it in view state
            ' would only add to the page size.
            ctrl.EnableViewState = False
            ctrl.Text = "Token:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelTokenDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelTokenDisplay = ctrl
            ' With no SkinID, the default Label skin applies. View state stays on, so text set
            ' from code survives the postbacks that the Type list triggers.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ' Code in the base class can find this label by this ID or use the LabelTokenDisplay
            ' field directly.
            ctrl.ID = "LabelTokenDisplay"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelType() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelType = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelType"
            ctrl.EnableViewState = False
            ctrl.Text = "Type:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListType() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListType = ctrl
            ' No SkinID is set, so ApplyStyleSheetSkin applies the default DropDownList skin, if
            ' the theme defines one.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListType"
            ' Changing the type posts back at once, so the server can switch which group list and
            ' which rows are shown.
            ctrl.AutoPostBack = True
            ' Inline height set as a raw attribute; it is not a skin property.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 22px")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelGroup() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelGroup = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGroup"
            ctrl.EnableViewState = False
            ctrl.Text = "Group:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListServerGroup() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            ' Filled by data binding from the base class; until then the list has no items.
            DropDownListServerGroup = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListServerGroup"
            ' Bound items must expose Name and Id members, or data binding fails.
            ctrl.DataTextField = "Name"
            ' SelectedValue therefore returns the bound item's Id as a string, not its display
            ' Name.
            ctrl.DataValueField = "Id"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListChannelGroup() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListChannelGroup = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListChannelGroup"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "Id"
            ' Shares the Group cell with the server group list. Hidden controls are not rendered
            ' at all, so only the list made visible on the server reaches the page.
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelChannel() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelChannel = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelChannel"
            ctrl.EnableViewState = False
            ctrl.Text = "Channel:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            ' This cell is a server object rather than literal text because its parent row is a
            ' server HtmlTableRow, whose Cells collection accepts only HtmlTableCell children.
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim labelChannelCtrl As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelChannel()
            Dim parser As IParserAccessor = cell
            ' Adds the Channel label as the cell's only child, so the cell renders with no
            ' surrounding whitespace.
            parser.AddParsedSubObject(labelChannelCtrl)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListChannel() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            ' This list sits inside TRChannel, so hiding that row also hides the list without
            ' changing its own Visible setting.
            DropDownListChannel = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListChannel"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "Id"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim channelList As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = cell
            ' The whitespace literals on each side of the list keep the markup's indentation; a
            ' cell, unlike a row, accepts any child control.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            channelList = __BuildControlDropDownListChannel()
            parser.AddParsedSubObject(channelList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(__ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control3()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control4()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRChannel() As HtmlTableRow
            Dim row As New HtmlTableRow()
            ' A server-side row with an ID, unlike the literal rows, so code can hide the whole
            ' Channel row at once.
            TRChannel = row
            row.ID = "TRChannel"
            ' Cells are added through row.Cells rather than AddParsedSubObject, because the row's
            ' own collection is where it expects its cells.
            __BuildControl__control2(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelDescription = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDescription"
            ctrl.EnableViewState = False
            ctrl.Text = "Description:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDescription() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDescription = ctrl
            ' The TextBox skin is applied; the text box keeps view state, and its entered value is
            ' posted back with the form.
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxDescription"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonSave() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonSave = ctrl
            ' Each button uses its own skin, so Save, Delete and Cancel can be styled apart.
            ctrl.SkinID = "SaveButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonSave"
            ctrl.Text = "Save"
            ' Update, not PerformInsert: this form edits an existing token rather than creating
            ' one.
            ctrl.CommandName = "Update"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonDelete() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonDelete = ctrl
            ctrl.SkinID = "DeleteButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonDelete"
            ctrl.Text = "Delete"
            ' Delete and Cancel are grid command names; the grid handles them, and Cancel leaves
            ' edit mode without saving.
            ctrl.CommandName = "Delete"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonCancel = ctrl
            ctrl.SkinID = "CancelButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonCancel"
            ctrl.Text = "Cancel"
            ' This name is the one the grid recognizes for leaving edit mode.
            ctrl.CommandName = "Cancel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As interface_gamehosting_usercontrols_grid_teamspeaktokenedit_ascx)
            ' Builds the whole form in document order: static markup goes in as LiteralControl
            ' text between the server controls, and the order of AddParsedSubObject calls is the
            ' exact render order, so moving a call moves that control in the HTML.
            Dim parser As IParserAccessor = __ctrl
            ' The table and its first row are plain literal text; only the controls inside the
            ' cells are server objects.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            Dim labelTokenCtrl As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelToken()
            parser.AddParsedSubObject(labelTokenCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            ' The Token value cell holds only this label, which starts empty; it shows whatever
            ' text the base class sets.
            Dim tokenDisplay As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTokenDisplay()
            parser.AddParsedSubObject(tokenDisplay)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            Dim labelTypeCtrl As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelType()
            parser.AddParsedSubObject(labelTypeCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            Dim typeList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListType()
            parser.AddParsedSubObject(typeList)
            ' One literal closes the Type row and opens the Group row, so each literal must stay
            ' paired with its neighbors for the table to stay well-formed.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            Dim labelGroupCtrl As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelGroup()
            parser.AddParsedSubObject(labelGroupCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            Dim serverGroupList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListServerGroup()
            parser.AddParsedSubObject(serverGroupList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            ' Both group lists share one value cell, separated only by whitespace; with the
            ' channel group list hidden by default, the server group list is the one shown at
            ' first.
            Dim channelGroupList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListChannelGroup()
            parser.AddParsedSubObject(channelGroupList)
            ' This literal closes the Group row before the server-side Channel row is inserted,
            ' because that row renders its own tr tags.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
            ' The Channel row is the only row built as a control object; every other row exists
            ' only as literal text.
            Dim channelRow As HtmlTableRow = __BuildControlTRChannel()
            parser.AddParsedSubObject(channelRow)
            ' The Description row is reopened as literal text right after the Channel row,
            ' continuing the same table.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            Dim labelDescriptionCtrl As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelDescription()
            parser.AddParsedSubObject(labelDescriptionCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            Dim descriptionBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxDescription()
            parser.AddParsedSubObject(descriptionBox)
            ' The button row spans both columns with colspan 2 and is centered by the Centered
            ' class.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            Dim saveButton As TCAdmin.SDK.Web.UI.Button = __BuildControlButtonSave()
            parser.AddParsedSubObject(saveButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim deleteButton As TCAdmin.SDK.Web.UI.Button = __BuildControlButtonDelete()
            parser.AddParsedSubObject(deleteButton)
            ' Delete sits between Save and Cancel, so the buttons render in the order Save,
            ' Delete, Cancel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim cancelButton As TCAdmin.SDK.Web.UI.Button = __BuildControlButtonCancel()
            parser.AddParsedSubObject(cancelButton)
            ' The final literal closes the button cell, its row and the table that was opened in
            ' the first literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base setup runs first, then the child tree is built.
            MyBase.FrameworkInitialize()
            ' The tree is built during FrameworkInitialize, before the Init and Load events, so
            ' base-class handlers that run in those events find every control field already
            ' assigned.
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
