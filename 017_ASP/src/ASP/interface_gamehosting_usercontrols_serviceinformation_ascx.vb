Imports TCAdmin.SDK.Web.UI
Imports Telerik.Web.UI

Namespace ASP
    ''' <summary>
    ''' Builds the tree for ServiceInformation.ascx on top of Web.GameHosting.ServiceInformation. It
    ''' has a tab strip with three page views for service information, scheduled tasks and actions,
    ''' and it renders the client script for the live meters and the update alert. Each builder
    ''' creates one control, stores it in the matching member and returns it. The parent adds
    ''' children in document order, so the order of the AddParsedSubObject calls is the order of the
    ''' HTML.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_gamehosting_usercontrols_serviceinformation_ascx
        Inherits Web.GameHosting.ServiceInformation


#Region "Methods"

        ''' <summary>
        ''' Creates the first tab and stores it in the inherited TabServiceInfo member, through
        ''' which other code reaches it. The tab's ID is set through IAttributeAccessor.SetAttribute
        ''' rather than through an ID property, unlike the labels, panels and page views in this
        ''' class. Its caption is the plain string "Service Information", assigned after the skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTabServiceInfo() As Global.Telerik.Web.UI.RadTab

            Dim __ctrl As New Global.Telerik.Web.UI.RadTab
            Me.TabServiceInfo = __ctrl
            ' No SkinID is set on the tab, so ApplyStyleSheetSkin applies whatever default skin
            ' the page's stylesheet theme has for RadTab. Because the skin is applied first, the
            ' Text and PageViewID assigned afterwards take precedence over any values the skin
            ' supplies.
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceInfo")
            __ctrl.Text = "Service Information"
            ' PageViewID must equal the ID set in __BuildControlPageViewServiceInfo, or the tab
            ' selects no view.
            __ctrl.PageViewID = "PageViewServiceInfo"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Second tab, given index 1 by the order of the Add calls in __BuildControl__control2. It
        ''' is built the same way as the service information tab. Only its member, ID, caption and
        ''' PageViewID differ, so a new tab needs all four of these kept consistent with a matching
        ''' RadPageView in the multi-page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTabServiceScheduledTasks() As Global.Telerik.Web.UI.RadTab

            Dim __ctrl As New Global.Telerik.Web.UI.RadTab
            Me.TabServiceScheduledTasks = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceScheduledTasks")
            __ctrl.Text = "Scheduled Tasks"
            ' PageViewID must equal the ID set in __BuildControlPageViewScheduledTasks.
            __ctrl.PageViewID = "PageViewScheduledTasks"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Third tab, given index 2. Its PageViewID names the page view whose only content is
        ''' PanelActions. Selecting Actions therefore shows that panel, together with whatever has
        ''' been placed in PlaceHolderActions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTabServiceActions() As Global.Telerik.Web.UI.RadTab

            Dim __ctrl As New Global.Telerik.Web.UI.RadTab
            Me.TabServiceActions = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceActions")
            __ctrl.Text = "Actions"
            ' PageViewID must equal the ID set in __BuildControlPageViewServiceActions.
            __ctrl.PageViewID = "PageViewServiceActions"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the tab strip's Tabs collection in place. It receives the live collection from
        ''' __BuildControlRadTabStripServiceHome instead of returning a new one, so every Add lands
        ''' directly on the strip. Each Add appends, so the call order gives the tabs indexes 0, 1
        ''' and 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)

            Dim ctrl As Global.Telerik.Web.UI.RadTab

            ' Tabs are added in the same order as the page views in
            ' __BuildControlRadMultiPageServiceHome. Keeping the two orders equal keeps index 0 on
            ' both pointing at service information.
            ctrl = Me.__BuildControlTabServiceInfo

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControlTabServiceScheduledTasks

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControlTabServiceActions

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Builds the tab strip. SkinID is assigned before ApplyStyleSheetSkin, so the theme skin
        ''' named "RadTabStrip" is the one applied. With those two lines swapped, the default
        ''' RadTabStrip skin would be used instead. The strip's own settings are made first, and its
        ''' tabs are created last.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlRadTabStripServiceHome() As Global.Telerik.Web.UI.RadTabStrip

            Dim __ctrl As New Global.Telerik.Web.UI.RadTabStrip
            Me.RadTabStripServiceHome = __ctrl
            __ctrl.SkinID = "RadTabStrip"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadTabStripServiceHome"
            __ctrl.SelectedIndex = 0
            ' The strip finds its multi-page by the ID string "RadMultiPageServiceHome". Both
            ' sides start at SelectedIndex 0, so on first load the first tab and the first page
            ' view agree.
            __ctrl.MultiPageID = "RadMultiPageServiceHome"
            ' Hands the strip's own Tabs collection to the tab builder. At this point the strip is
            ' not yet in the control tree. PanelContainer adds it only after this function returns
            ' it.
            Me.__BuildControl__control2(__ctrl.Tabs)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the name row. It is the first control in PanelServiceInfo and follows only a
        ''' resource slice, so it renders inside the name cell that the slice leaves open. Its text
        ''' "Name:" is fixed here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelDisplayName() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelDisplayName = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDisplayName"
            ' View state is off, so the label text comes from this builder on every request. A
            ' value set in code at run time must be set again on each postback.
            __ctrl.EnableViewState = False
            __ctrl.Text = "Name:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the editable name box. No ApplyStyleSheetSkin call is made on it. Skins for its
        ''' two inner parts are named through LabelSkinID and TextBoxSkinID instead. MaxLength 100
        ''' is the only length rule in this builder, because the required validator tests only for
        ''' an empty value. A name of 1 to 100 typed characters passes both checks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTextBoxLabelDisplayName() As Global.TCAdmin.SDK.Web.UI.TextBoxLabel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Me.TextBoxLabelDisplayName = __ctrl
            __ctrl.LabelSkinID = "Label"
            __ctrl.TextBoxSkinID = "TextBox"
            __ctrl.ID = "TextBoxLabelDisplayName"
            __ctrl.MaxLength = 100

            Return __ctrl
        End Function

        ''' <summary>
        ''' The Change link is visible on first render. In this builder it gets no ValidationGroup
        ''' and no Click handler. By contrast, the Start, Restart and Stop buttons have
        ''' LinkButtonClick attached as they are built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonChangeDisplayName() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonChangeDisplayName = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonChangeDisplayName"
            __ctrl.Text = "[ Change ]"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonApplyDisplayName() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonApplyDisplayName = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonApplyDisplayName"
            __ctrl.Text = "[ Apply ]"
            ' Apply and Cancel start hidden while Change shows. Any switch between them has to be
            ' made in code after this build.
            __ctrl.Visible = False
            ' Apply and the validator share the "DisplayName" group, so only Apply is stopped by
            ' an empty name. Change and Cancel have no group and validate the default group, so
            ' they still post back while the box is empty.
            __ctrl.ValidationGroup = "DisplayName"
            ' DisableOnSubmit is turned off on Apply and on the three service command buttons.
            ' Change and Cancel leave it at the LinkButton's own default.
            __ctrl.DisableOnSubmit = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Cancel link of the name editor. Like Apply, it starts hidden, so the first render of
        ''' PanelDisplayName shows only the text box and the Change link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonCancelDisplayName() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonCancelDisplayName = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonCancelDisplayName"
            __ctrl.Text = "[ Cancel ]"
            __ctrl.Visible = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Required-field check for the name box. No SkinID is set, so ApplyStyleSheetSkin applies
        ''' the default skin for this validator type. Display, ControlToValidate, ValidationGroup
        ''' and ErrorMessage are all set after the skin, so those values win over any the skin
        ''' gives.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlRequiredFieldValidatorDisplayName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Me.RequiredFieldValidatorDisplayName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorDisplayName"
            ' With Dynamic display the error message takes no space in the layout until validation
            ' fails.
            __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ' The validator finds its target by ID in the same naming container, so this must stay
            ' equal to "TextBoxLabelDisplayName".
            __ctrl.ControlToValidate = "TextBoxLabelDisplayName"
            __ctrl.ValidationGroup = "DisplayName"
            ' SetFocusOnError moves the cursor back into the name box when this validator fails.
            ' Only Apply shares its group, so focus moves only on an Apply attempt with an empty
            ' name.
            __ctrl.SetFocusOnError = True
            ' No Text property is set, so the validator displays this ErrorMessage itself at its
            ' own position inside the Validator div.
            __ctrl.ErrorMessage = "The name is required."

            Return __ctrl
        End Function

        ''' <summary>
        ''' Groups the name editor. In render order, its children are the text box, the Change,
        ''' Apply and Cancel links, and a div holding the validator, with whitespace literals
        ''' between them. Keeping them in one panel lets code hide or show the whole editor as a
        ''' single control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelDisplayName() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelDisplayName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelDisplayName"

            ' AddParsedSubObject through IParserAccessor appends each child to the panel's
            ' Controls collection. It is the same call the page parser makes for markup, so the
            ' call order in this method is the render order.
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' The literals between children carry the markup around each control. Tags opened in
            ' one literal are closed in a later one, so adding or removing a child means keeping
            ' those pairs intact.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

            Dim child As Global.TCAdmin.SDK.Web.UI.TextBoxLabel

            child = Me.__BuildControlTextBoxLabelDisplayName

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.LinkButton

            child2 = Me.__BuildControlLinkButtonChangeDisplayName

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

            Dim child3 As Global.TCAdmin.SDK.Web.UI.LinkButton

            child3 = Me.__BuildControlLinkButtonApplyDisplayName

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

            Dim child4 As Global.TCAdmin.SDK.Web.UI.LinkButton

            child4 = Me.__BuildControlLinkButtonCancelDisplayName

            parser.AddParsedSubObject(child4)

            ' The validator sits inside a div with class Validator, which the next literal closes.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    <div class=""Validator"">" & vbCrLf & "                                        "))

            Dim child5 As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator

            child5 = Me.__BuildControlRequiredFieldValidatorDisplayName

            parser.AddParsedSubObject(child5)

            ' Closes the Validator div opened by the previous literal. The FieldValue cell around
            ' this panel is closed by the literal that follows the panel in PanelServiceInfo, not
            ' here.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Owner caption. View state is off and the text is set here, so every request rebuilds it
        ''' as "Owner:" without carrying anything over from the previous postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelOwnerId() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelOwnerId = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelOwnerId"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Owner:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Plain-text counterpart of HyperLinkOwnerIdDisplay. No Text is set in this builder, so it
        ''' renders empty unless code fills it during the request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelOwnerIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelOwnerIdDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelOwnerIdDisplay"
            __ctrl.EnableViewState = False
            ' This label starts hidden with view state off. Code that shows it must do so on every
            ' request, postbacks included, or it falls back to hidden.
            __ctrl.Visible = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Owner value shown as a link. Neither NavigateUrl nor Text is set in this builder.
        ''' Because view state is off, both have to be supplied by code on every request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHyperLinkOwnerIdDisplay() As Global.TCAdmin.SDK.Web.UI.HyperLink

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink
            Me.HyperLinkOwnerIdDisplay = __ctrl
            __ctrl.SkinID = "HyperLink"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkOwnerIdDisplay"
            ' The hyperlink and the hidden label share one value cell, so by default the owner
            ' appears as a link.
            __ctrl.EnableViewState = False

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderOwnerInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Me.PlaceHolderOwnerInfo = __ctrl
            __ctrl.ID = "PlaceHolderOwnerInfo"
            ' The whole <tr> is a child of this placeholder. When the placeholder does not render,
            ' the row disappears with it instead of leaving an empty row. The permission string is
            ' kept exactly as written.
            __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,-1,8})({07405876-e8c2-4b24-a774-4ef57f596384,2,16})({07405876-e8c2-4b24-a774-4ef57f596384,13,0})({07405876-e8c2-4b24-a774-4ef57f596384,13,4}{07405876-e8c2-4b24-a774-4ef57f596384,2,32})"

            ' In order, the placeholder's children are: a literal opening the row and the
            ' FieldName cell; the caption; a literal switching to the FieldValue cell; the label
            ' and the hyperlink back to back with no whitespace between them; and a literal
            ' closing the cell and the row. The <tr> therefore opens and closes entirely inside
            ' this placeholder.
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelOwnerId

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Label

            child2 = Me.__BuildControlLabelOwnerIdDisplay

            parser.AddParsedSubObject(child2)

            Dim child3 As Global.TCAdmin.SDK.Web.UI.HyperLink

            child3 = Me.__BuildControlHyperLinkOwnerIdDisplay

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption in the players name cell. It is visible by default, while the Max Players
        ''' caption built next starts hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelPlayers() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelPlayers = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPlayers"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Players:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelMaxPlayers() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelMaxPlayers = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelMaxPlayers"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Max Players:"
            ' The Max Players caption starts hidden and shares the name cell with "Players:", so
            ' both captions sit in the same cell.
            __ctrl.Visible = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the FieldName cell of TRPlayers as an HtmlTableCell rather than as literal
        ''' markup. An HtmlTableRow's Cells collection accepts only HtmlTableCell objects, so a
        ''' server-side row needs server-side cells.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            ' HtmlTableCell has no CssClass property. The class therefore goes in as a plain
            ' attribute through IAttributeAccessor and renders as class="FieldName", matching the
            ' literal cells elsewhere in the table.
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelPlayers

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Label

            child2 = Me.__BuildControlLabelMaxPlayers

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Value label for the players row. Unlike the captions, it leaves view state on. Text
        ''' assigned in code on one request is therefore restored from view state on the next
        ''' postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelPlayersDisplay() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelPlayersDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPlayersDisplay"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Second value in the players cell, placed after LabelPlayersDisplay and a whitespace
        ''' literal. View state is left on here as well, and no text is set in this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelPublicPrivate() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelPublicPrivate = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPublicPrivate"

            Return __ctrl
        End Function

        ''' <summary>
        ''' FieldValue cell for TRPlayers. It holds LabelPlayersDisplay and then LabelPublicPrivate,
        ''' each preceded by a whitespace literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelPlayersDisplay

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Label

            child2 = Me.__BuildControlLabelPublicPrivate

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the two cells to TRPlayers from left to right: the FieldName cell from
        ''' __BuildControl__control4, then the FieldValue cell from __BuildControl__control5.
        ''' Swapping the two calls would swap the columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control4

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control5

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Builds the players row from its two server-side cells. PanelServiceInfo places it
        ''' between PlaceHolderOwnerInfo and the literal Connection Info row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRPlayers() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            ' The row is a server control with an ID so that code can hide it as one unit. Rows
            ' written as literal markup cannot be reached from code.
            Me.TRPlayers = __ctrl
            __ctrl.ID = "TRPlayers"
            Me.__BuildControl__control3(__ctrl.Cells)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelConnectionInfo() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelConnectionInfo = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelConnectionInfo"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Connection Info:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Connection value. View state is off and no text is set here, so the label is empty
        ''' unless code fills it on each request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelConnectionInfoDisplay() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelConnectionInfoDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelConnectionInfoDisplay"
            __ctrl.EnableViewState = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the query info row. It is rendered inside the server-side cell built by
        ''' __BuildControl__control7.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelQueryInfo() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelQueryInfo = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelQueryInfo"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Query Info:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelQueryInfo

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Query info value. Like the connection value, it has view state off and gets no text in
        ''' this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelQueryInfoDisplay() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelQueryInfoDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelQueryInfoDisplay"
            __ctrl.EnableViewState = False

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control8() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelQueryInfoDisplay

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the FieldName and FieldValue cells to TRQueryInfo, in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control6(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control7

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control8

            __ctrl.Add(ctrl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRQueryInfo() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            ' Like TRPlayers, this row is a server control so the query info line can be hidden as
            ' a unit.
            Me.TRQueryInfo = __ctrl
            __ctrl.ID = "TRQueryInfo"
            Me.__BuildControl__control6(__ctrl.Cells)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelFtp() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelFtp = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelFtp"
            __ctrl.EnableViewState = False
            __ctrl.Text = "FTP:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' FTP value link. Target "_blank" makes the browser open it in a new window or tab. No
        ''' NavigateUrl or Text is set in this builder. View state stays on, so values assigned in
        ''' code survive postbacks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHyperLinkFtpDisplay() As Global.TCAdmin.SDK.Web.UI.HyperLink

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink
            Me.HyperLinkFtpDisplay = __ctrl
            __ctrl.SkinID = "HyperLink"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkFtpDisplay"
            __ctrl.Target = "_blank"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderFtpAccess() As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Me.PlaceHolderFtpAccess = __ctrl
            ' No RequiredPermissions is set here, unlike the owner, server and notes placeholders.
            __ctrl.ID = "PlaceHolderFtpAccess"

            ' The FTP row has the same layout as the owner row. One literal opens the row and the
            ' name cell, one switches cells, and one closes the cell and the row, so the whole row
            ' renders or disappears together with the placeholder.
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelFtp

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.HyperLink

            child2 = Me.__BuildControlHyperLinkFtpDisplay

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelServer = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelServer"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Server:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Server value link, opened in a new window or tab through Target "_blank". As with the
        ''' FTP link, its URL and text are not set in this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHyperLinkServer() As Global.TCAdmin.SDK.Web.UI.HyperLink

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink
            Me.HyperLinkServer = __ctrl
            __ctrl.SkinID = "HyperLink"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkServer"
            __ctrl.Target = "_blank"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderServer() As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Me.PlaceHolderServer = __ctrl
            __ctrl.ID = "PlaceHolderServer"
            ' As with the owner row, the complete <tr> sits inside the placeholder, so the row
            ' shows or hides as a unit.
            __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({07405876-e8c2-4b24-a774-4ef57f596384,1,16})"

            ' The RequiredPermissions string above is kept exactly as written. The children below
            ' follow the same three-literal row layout as the FTP and owner rows.
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelServer

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.HyperLink

            child2 = Me.__BuildControlHyperLinkServer

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelFastDownload() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelFastDownload = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelFastDownload"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Fast Downloads:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Fast download value link, opened in a new window or tab through Target "_blank". Its URL
        ''' and text are not set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHyperLinkFastDownloadDisplay() As Global.TCAdmin.SDK.Web.UI.HyperLink

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink
            Me.HyperLinkFastDownloadDisplay = __ctrl
            __ctrl.SkinID = "HyperLink"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkFastDownloadDisplay"
            __ctrl.Target = "_blank"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderFastDownloadAccess() As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Me.PlaceHolderFastDownloadAccess = __ctrl
            ' No RequiredPermissions is set here either, unlike the owner, server and notes
            ' placeholders.
            __ctrl.ID = "PlaceHolderFastDownloadAccess"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelFastDownload

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.HyperLink

            child2 = Me.__BuildControlHyperLinkFastDownloadDisplay

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelServiceStatus() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelServiceStatus = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelServiceStatus"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Status:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Status value, with view state on. EnumAssembly and EnumType name an assembly and an enum
        ''' type for this label. No value is assigned in this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelServiceStatusDisplay() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelServiceStatusDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelServiceStatusDisplay"
            ' EnumAssembly and EnumType are plain strings, so renaming or moving ServiceStatus is
            ' not caught at compile time.
            __ctrl.EnumAssembly = "TCAdmin.SDK"
            __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStatus"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Second value in the status cell, placed right after LabelServiceStatusDisplay and a
        ''' whitespace literal. View state is on and no text is set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelServicePid() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelServicePid = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelServicePid"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the Started On row. It sits in the server-side cell built by
        ''' __BuildControl__control10.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelStartedOn() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelStartedOn = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStartedOn"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Started On:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control10() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelStartedOn

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Started On value. View state is on and no text is set in this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelStartedOnDisplay() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelStartedOnDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStartedOnDisplay"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control11() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelStartedOnDisplay

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the Started On caption cell and then its value cell to TRStartedOn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control9(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control10

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control11

            __ctrl.Add(ctrl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRStartedOn() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            ' A server-side row, so the Started On line can be hidden as a unit.
            Me.TRStartedOn = __ctrl
            __ctrl.ID = "TRStartedOn"
            Me.__BuildControl__control9(__ctrl.Cells)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Empty FieldName cell for the command row. It holds only whitespace, so the left column
        ''' stays blank and the three buttons sit in the value column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control13() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Icon for the Start button. No ImageUrl is set here, so the image's settings come only
        ''' from the theme skin named "ImageStart".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlImageStart() As Global.TCAdmin.SDK.Web.UI.Image

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Image
            Me.ImageStart = __ctrl
            __ctrl.SkinID = "ImageStart"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ImageStart"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Text part of the Start button. No SkinID is set, so the default Label skin applies. View
        ''' state is on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelStart() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelStart = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStart"
            __ctrl.Text = "Start"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Start button. The button's content comes from a child image and a child label
        ''' rather than from a Text property, so changing what it shows means changing those
        ''' children. The three command buttons differ only in member, ID, CommandName and child
        ''' controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonStart() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonStart = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonStart"
            ' CommandName is the only setting that tells Start, Restart and Stop apart. All three
            ' are wired to the same LinkButtonClick handler.
            __ctrl.CommandName = "Start"
            __ctrl.DisableOnSubmit = False

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            Dim child As Global.TCAdmin.SDK.Web.UI.Image

            child = Me.__BuildControlImageStart

            parser.AddParsedSubObject(child)

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Label

            child2 = Me.__BuildControlLabelStart

            parser.AddParsedSubObject(child2)

            ' Removing the handler before adding it keeps the subscription count at one for this
            ' button.
            RemoveHandler __ctrl.Click, AddressOf LinkButtonClick
            AddHandler __ctrl.Click, AddressOf LinkButtonClick

            Return __ctrl
        End Function

        ''' <summary>
        ''' Icon for the Restart button. The member is Image1, and its skin is "ImageRestart".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlImage1() As Global.TCAdmin.SDK.Web.UI.Image

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Image
            Me.Image1 = __ctrl
            __ctrl.SkinID = "ImageRestart"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Image1"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelRestart() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelRestart = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRestart"
            __ctrl.Text = "Restart"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Restart button the same way as Start. It uses CommandName "Restart", holds
        ''' the Image1 and LabelRestart pair, and is wired to the same LinkButtonClick handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonRestart() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonRestart = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonRestart"
            __ctrl.CommandName = "Restart"
            __ctrl.DisableOnSubmit = False

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            Dim child As Global.TCAdmin.SDK.Web.UI.Image

            child = Me.__BuildControlImage1

            parser.AddParsedSubObject(child)

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Label

            child2 = Me.__BuildControlLabelRestart

            parser.AddParsedSubObject(child2)

            RemoveHandler __ctrl.Click, AddressOf LinkButtonClick
            AddHandler __ctrl.Click, AddressOf LinkButtonClick

            Return __ctrl
        End Function

        ''' <summary>
        ''' Icon for the Stop button. The member is Image2, and its skin is "ImageStop".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlImage2() As Global.TCAdmin.SDK.Web.UI.Image

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Image
            Me.Image2 = __ctrl
            __ctrl.SkinID = "ImageStop"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Image2"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelStop() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelStop = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStop"
            __ctrl.Text = "Stop"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Stop button with CommandName "Stop". Its children are Image2 and LabelStop,
        ''' and it has the shared LinkButtonClick handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonStop() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonStop = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonStop"
            __ctrl.CommandName = "Stop"
            __ctrl.DisableOnSubmit = False

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            Dim child As Global.TCAdmin.SDK.Web.UI.Image

            child = Me.__BuildControlImage2

            parser.AddParsedSubObject(child)

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Label

            child2 = Me.__BuildControlLabelStop

            parser.AddParsedSubObject(child2)

            RemoveHandler __ctrl.Click, AddressOf LinkButtonClick
            AddHandler __ctrl.Click, AddressOf LinkButtonClick

            Return __ctrl
        End Function

        ''' <summary>
        ''' FieldValue cell of the command row. It holds Start, Restart and Stop in that order,
        ''' separated by whitespace literals so the rendered links have spaces between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control14() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.LinkButton

            child = Me.__BuildControlLinkButtonStart

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.LinkButton

            child2 = Me.__BuildControlLinkButtonRestart

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child3 As Global.TCAdmin.SDK.Web.UI.LinkButton

            child3 = Me.__BuildControlLinkButtonStop

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the empty caption cell first and the button cell second to TRServiceCommands.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control12(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control13

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control14

            __ctrl.Add(ctrl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRServiceCommands() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            ' A server-side row, so the Start, Restart and Stop buttons can be hidden together.
            Me.TRServiceCommands = __ctrl
            __ctrl.ID = "TRServiceCommands"
            Me.__BuildControl__control12(__ctrl.Cells)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the notes row. It sits in a cell that also carries the Top class, set in the
        ''' literal markup of PlaceHolderRecordInformation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelNotes() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelNotes = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelNotes"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Notes:"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Notes display. MultiLine mode with the "TextArea" skin gives a multi-line box, and
        ''' ReadOnly is set on it. HtmlEncode is set to False on this control. No text is assigned
        ''' in this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTextBoxLabelNotes() As Global.TCAdmin.SDK.Web.UI.TextBoxLabel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Me.TextBoxLabelNotes = __ctrl
            __ctrl.ID = "TextBoxLabelNotes"
            __ctrl.LabelSkinID = "Label"
            __ctrl.TextBoxSkinID = "TextArea"
            __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
            __ctrl.ReadOnly = True
            __ctrl.HtmlEncode = False

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderRecordInformation() As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Me.PlaceHolderRecordInformation = __ctrl
            __ctrl.ID = "PlaceHolderRecordInformation"
            ' The notes row's <tr> is inside this placeholder, so the whole row shows or hides
            ' with it.
            __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,-1,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({07405876-e8c2-4b24-a774-4ef57f596384,13,0})"

            ' The notes row uses "FieldName Top" and "FieldValue Top" cells. Its closing literal
            ' ends the row and leaves the indentation that precedes the Message row
            ' PanelServiceInfo writes next.
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName Top"">" & vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelNotes

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue Top"">" & vbCrLf & "                                "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.TextBoxLabel

            child2 = Me.__BuildControlTextBoxLabelNotes

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Message control for the last row of the service information table. Its only child is a
        ''' whitespace literal, so it starts with no text of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Message
            Me.Message1 = __ctrl
            __ctrl.SkinID = "Message"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Message1"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the players meter. Unlike the other meter captions, no Text is set here.
        ''' With view state off, it renders empty unless code sets it on every request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelCurrentPlayers() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelCurrentPlayers = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCurrentPlayers"
            __ctrl.EnableViewState = False

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control16() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelCurrentPlayers

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Bar part of the players meter. It is a div with class Bar and no inline width, so its
        ''' starting width is whatever the stylesheet gives until the script changes it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterPlayersBar() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterPlayersBar = __ctrl
            ' HtmlGenericControl has no CssClass property, so the class is written as a plain
            ' attribute.
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Bar")
            __ctrl.ID = "MeterPlayersBar"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Text part of the players meter. It is empty when built, and the script writes its
        ''' innerHTML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterPlayersText() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterPlayersText = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Text")
            __ctrl.ID = "MeterPlayersText"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control17() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' Each meter is a Meter div holding a Bar and a Text div. The script sets the bar's
            ' style.width and the text's innerHTML through their ClientIDs, so both must stay
            ' server controls with IDs.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Meter"">"))

            Dim child As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child = Me.__BuildControlMeterPlayersBar

            parser.AddParsedSubObject(child)

            Dim child2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child2 = Me.__BuildControlMeterPlayersText

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the players caption cell and the meter cell to TRCurrentPlayers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control15(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control16

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control17

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Server-side players meter row, visible by default. Its bar and text are therefore in the
        ''' page for the players part of the script.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRCurrentPlayers() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            Me.TRCurrentPlayers = __ctrl
            __ctrl.ID = "TRCurrentPlayers"
            Me.__BuildControl__control15(__ctrl.Cells)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelCurrentCpu() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelCurrentCpu = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCurrentCpu"
            __ctrl.EnableViewState = False
            __ctrl.Text = "CPU:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control19() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelCurrentCpu

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' The CPU bar and text follow the players meter pattern. Their ClientIDs appear in the
        ''' script's presence tests over the bandwidth, memory and CPU bars, and in the CPU update
        ''' code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterCpuBar() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterCpuBar = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Bar")
            __ctrl.ID = "MeterCpuBar"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterCpuText() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterCpuText = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Text")
            __ctrl.ID = "MeterCpuText"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control20() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Meter"">"))

            Dim child As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child = Me.__BuildControlMeterCpuBar

            parser.AddParsedSubObject(child)

            Dim child2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child2 = Me.__BuildControlMeterCpuText

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control18(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control19

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control20

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Server-side CPU meter row, visible by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRCurrentCpu() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            Me.TRCurrentCpu = __ctrl
            __ctrl.ID = "TRCurrentCpu"
            Me.__BuildControl__control18(__ctrl.Cells)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelCurrentMemory() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelCurrentMemory = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCurrentMemory"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Memory:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control22() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelCurrentMemory

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Memory meter bar. Its ClientID appears in each presence test and in the memory update
        ''' code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterMemoryBar() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterMemoryBar = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Bar")
            __ctrl.ID = "MeterMemoryBar"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterMemoryText() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterMemoryText = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Text")
            __ctrl.ID = "MeterMemoryText"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control23() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Meter"">"))

            Dim child As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child = Me.__BuildControlMeterMemoryBar

            parser.AddParsedSubObject(child)

            Dim child2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child2 = Me.__BuildControlMeterMemoryText

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control21(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control22

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control23

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Server-side memory meter row, visible by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRCurrentMemory() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            Me.TRCurrentMemory = __ctrl
            __ctrl.ID = "TRCurrentMemory"
            Me.__BuildControl__control21(__ctrl.Cells)

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelCurrentBandwidth() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelCurrentBandwidth = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCurrentBandwidth"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Bandwidth:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control25() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelCurrentBandwidth

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Bandwidth meter bar. Whenever the script finds it, the script sets its width to 0%, so
        ''' only MeterBandwidthText carries the reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterBandwidthBar() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterBandwidthBar = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Bar")
            __ctrl.ID = "MeterBandwidthBar"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlMeterBandwidthText() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.MeterBandwidthText = __ctrl
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Text")
            __ctrl.ID = "MeterBandwidthText"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control26() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Meter"">"))

            Dim child As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child = Me.__BuildControlMeterBandwidthBar

            parser.AddParsedSubObject(child)

            Dim child2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child2 = Me.__BuildControlMeterBandwidthText

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control24(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control25

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control26

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Server-side bandwidth meter row, visible by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRCurrentBandwidth() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            Me.TRCurrentBandwidth = __ctrl
            __ctrl.ID = "TRCurrentBandwidth"
            Me.__BuildControl__control24(__ctrl.Cells)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption for the disk row. Its caption cell is a server control, but the value cell next
        ''' to it is fixed markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelCurrentDiskSpace() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelCurrentDiskSpace = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCurrentDiskSpace"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Disk:"

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control28() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelCurrentDiskSpace

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Disk value cell. Unlike the other meter value cells, it holds no server controls at all.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control29() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' This meter is fixed markup with no server IDs, so nothing in this class or its
            ' script updates it.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Meter""><div class=""Bar"" style=""width: 10%;""></div><div class=""Text"">2% (4GB)</div></div>" & vbCrLf & "                            "))

            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control27(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

            ctrl = Me.__BuildControl__control28

            __ctrl.Add(ctrl)

            ctrl = Me.__BuildControl__control29

            __ctrl.Add(ctrl)
        End Sub

        ''' <summary>
        ''' Disk meter row. It is the only meter row built hidden, so by default DivCurrentStats
        ''' renders four meter rows: players, CPU, memory and bandwidth.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTRCurrentDiskSpace() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow
            Me.TRCurrentDiskSpace = __ctrl
            __ctrl.ID = "TRCurrentDiskSpace"
            ' A hidden row is not rendered at all, so the client script cannot find its contents
            ' by ID either.
            __ctrl.Visible = False
            Me.__BuildControl__control27(__ctrl.Cells)

            Return __ctrl
        End Function

        ''' <summary>
        ''' Auto refresh checkbox. No AutoPostBack or checked state is set here, and view state is
        ''' on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCheckBoxAutoRefresh() As Global.TCAdmin.SDK.Web.UI.CheckBox

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox
            Me.CheckBoxAutoRefresh = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxAutoRefresh"
            ' This checkbox's ClientID is written into toggleAutoUpdateCurrentStats, which reads
            ' it with $get.
            __ctrl.Text = "Auto refresh"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Right-hand stats column. In order, its children are a resource slice, the five meter
        ''' rows separated by whitespace literals, a literal opening a centered row, the auto
        ''' refresh checkbox, and a literal that closes the row and the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDivCurrentStats() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.DivCurrentStats = __ctrl
            ' This div floats left next to the service information div. The clear:both div written
            ' after it ends the float, so later content starts below both.
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
            DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "ObjectInformationContainer")
            __ctrl.ID = "DivCurrentStats"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' This slice of the shared string resource starts at offset 588 and is 285 long. The
            ' literal at the end of this div closes a table, so the slice has to open it. These
            ' offsets are tied to the resource content and must move with it.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(588, 285, True))

            Dim child As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child = Me.__BuildControlTRCurrentPlayers

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child2 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child2 = Me.__BuildControlTRCurrentCpu

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child3 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child3 = Me.__BuildControlTRCurrentMemory

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child4 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child4 = Me.__BuildControlTRCurrentBandwidth

            parser.AddParsedSubObject(child4)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child5 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child5 = Me.__BuildControlTRCurrentDiskSpace

            parser.AddParsedSubObject(child5)

            ' This checkbox row is plain markup, so code cannot hide it. It spans both columns
            ' through colspan 2 and centers the checkbox.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""Centered"" colspan=""2"">" & vbCrLf & "                                "))

            Dim child6 As Global.TCAdmin.SDK.Web.UI.CheckBox

            child6 = Me.__BuildControlCheckBoxAutoRefresh

            parser.AddParsedSubObject(child6)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the service information page. The table rows follow in a fixed order: name, owner
        ''' placeholder, players, connection info, query info, the FTP, server and fast download
        ''' placeholders, status, started on, commands, notes placeholder and a message row. After
        ''' the table come a spacer div and DivCurrentStats, and a clear:both div ends the two
        ''' floats.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelServiceInfo() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelServiceInfo = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelServiceInfo"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' This resource slice, at offset 873 and length 467, precedes the Name label. The
            ' literal after the label closes a cell and opens the FieldValue cell, so the slice
            ' has to leave a table, row and name cell open.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(873, 467, True))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelDisplayName

            parser.AddParsedSubObject(child)

            ' Ends the name cell and opens the value cell that holds PanelDisplayName. The literal
            ' after the panel closes that cell and the name row.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Panel

            child2 = Me.__BuildControlPanelDisplayName

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

            Dim child3 As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            child3 = Me.__BuildControlPlaceHolderOwnerInfo

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child4 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child4 = Me.__BuildControlTRPlayers

            parser.AddParsedSubObject(child4)

            ' The Connection Info row is literal markup around two labels. Unlike TRPlayers and
            ' TRQueryInfo, it cannot be hidden as a row from code.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))

            Dim child5 As Global.TCAdmin.SDK.Web.UI.Label

            child5 = Me.__BuildControlLabelConnectionInfo

            parser.AddParsedSubObject(child5)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))

            Dim child6 As Global.TCAdmin.SDK.Web.UI.Label

            child6 = Me.__BuildControlLabelConnectionInfoDisplay

            parser.AddParsedSubObject(child6)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

            Dim child7 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child7 = Me.__BuildControlTRQueryInfo

            parser.AddParsedSubObject(child7)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child8 As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            child8 = Me.__BuildControlPlaceHolderFtpAccess

            parser.AddParsedSubObject(child8)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child9 As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            child9 = Me.__BuildControlPlaceHolderServer

            parser.AddParsedSubObject(child9)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child10 As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            child10 = Me.__BuildControlPlaceHolderFastDownloadAccess

            parser.AddParsedSubObject(child10)

            ' The status row is also literal markup. Its name cell holds the status caption, and
            ' its value cell holds LabelServiceStatusDisplay and LabelServicePid.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))

            Dim child11 As Global.TCAdmin.SDK.Web.UI.Label

            child11 = Me.__BuildControlLabelServiceStatus

            parser.AddParsedSubObject(child11)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))

            Dim child12 As Global.TCAdmin.SDK.Web.UI.Label

            child12 = Me.__BuildControlLabelServiceStatusDisplay

            parser.AddParsedSubObject(child12)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

            Dim child13 As Global.TCAdmin.SDK.Web.UI.Label

            child13 = Me.__BuildControlLabelServicePid

            parser.AddParsedSubObject(child13)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

            Dim child14 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child14 = Me.__BuildControlTRStartedOn

            parser.AddParsedSubObject(child14)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child15 As Global.System.Web.UI.HtmlControls.HtmlTableRow

            child15 = Me.__BuildControlTRServiceCommands

            parser.AddParsedSubObject(child15)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

            Dim child16 As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            child16 = Me.__BuildControlPlaceHolderRecordInformation

            parser.AddParsedSubObject(child16)

            ' Opens a centered row spanning both columns that holds Message1 as the last row of
            ' the table.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                                "))

            Dim child17 As Global.TCAdmin.SDK.Web.UI.Message

            child17 = Me.__BuildControlMessage1

            parser.AddParsedSubObject(child17)

            ' This closes the service information table and its div. A 25px floating spacer then
            ' separates it from the stats div.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                </div>" & vbCrLf & "                <div style=""float: left;width:25px;"">&nbsp;</div>" & vbCrLf & "                "))

            Dim child18 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            child18 = Me.__BuildControlDivCurrentStats

            parser.AddParsedSubObject(child18)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "               " & vbCrLf & "                <div style=""clear:both;""></div>" & vbCrLf & "            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' First page view, index 0 in RadMultiPageServiceHome. Its ID must equal the PageViewID of
        ''' TabServiceInfo. Its only server child is PanelServiceInfo, placed between whitespace
        ''' literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPageViewServiceInfo() As Global.Telerik.Web.UI.RadPageView

            Dim __ctrl As New Global.Telerik.Web.UI.RadPageView
            Me.PageViewServiceInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewServiceInfo"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Panel

            child = Me.__BuildControlPanelServiceInfo

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the scheduled tasks grid by creating the grid user control's class directly with
        ''' New. Its settings are assigned after InitializeAsUserControl, so they are in place
        ''' before PanelScheduledTasks adds the grid to its children.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlGridServiceScheduledTasks() As interface_base_usercontrols_grid_grid_ascx

            Dim __ctrl As New interface_base_usercontrols_grid_grid_ascx

            Me.GridServiceScheduledTasks = __ctrl

            ' InitializeAsUserControl attaches the nested grid control to this page and runs its
            ' own initialization. A user control created with New does not otherwise get this. It
            ' has to happen before the grid is added to the tree.
            DirectCast(__ctrl, System.Web.UI.UserControl).InitializeAsUserControl(Page)
            __ctrl.ID = "GridServiceScheduledTasks"
            ' CanAddNew is turned on, while grouping, export and grid settings are turned off.
            ' What each flag changes is decided inside the grid control.
            __ctrl.CanAddNew = True
            ' The data source is named by plain strings, so renaming or moving RecurringTask is
            ' not caught at compile time.
            __ctrl.DataSourceAssembly = "TCAdmin.TaskScheduler.SDK"
            __ctrl.DataSourceClass = "TCAdmin.TaskScheduler.SDK.Objects.RecurringTask"
            ' {0} and {1} are format slots filled by the grid. Whatever it supplies first goes
            ' into rtaskid and the second into serviceid, so 7 and 42 give
            ' "?rtaskid=7&serviceid=42".
            __ctrl.OnRowClickUrl = "~/Interface/GameHosting/ServiceTaskRedirect.aspx?rtaskid={0}&serviceid={1}"
            __ctrl.EnableGrouping = False
            __ctrl.EnableExport = False
            __ctrl.EnableGridSettings = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Caption in the new task popup. Its Text is assigned before EnableViewState, and the
        ''' order of those two lines does not change the result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelTaskType() As Global.TCAdmin.SDK.Web.UI.Label

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelTaskType = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTaskType"
            __ctrl.Text = "Task Type:"
            __ctrl.EnableViewState = False

            Return __ctrl
        End Function

        ''' <summary>
        ''' Task type list in the new task popup. No items are added in this builder, so the list is
        ''' empty until code fills it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDropDownListTaskType() As Global.TCAdmin.SDK.Web.UI.DropDownList

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList
            Me.DropDownListTaskType = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListTaskType"

            Return __ctrl
        End Function

        ''' <summary>
        ''' New link in the popup. No Click handler, CommandName or validation group is set in this
        ''' builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLinkButtonNewTask() As Global.TCAdmin.SDK.Web.UI.LinkButton

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonNewTask = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonNewTask"
            __ctrl.Text = "[ New ]"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Cancel link in the popup. It is a HyperLink whose NavigateUrl is a javascript: URL, so
        ''' clicking it runs script in the browser.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHyperLinkCancel() As Global.TCAdmin.SDK.Web.UI.HyperLink

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink
            Me.HyperLinkCancel = __ctrl
            __ctrl.SkinID = "HyperLinkCommand"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkCancel"
            ' Cancel runs client script only and posts nothing back. ShowNewTaskDialog has to be
            ' defined on the page when it is clicked.
            __ctrl.NavigateUrl = "javascript: void ShowNewTaskDialog();"
            __ctrl.Text = "[ Cancel ]"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the new task popup from three resource slices. The task type caption, the list,
        ''' the New link and the Cancel link sit between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelNewTask() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelNewTask = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelNewTask"
            ' The popup starts hidden through its CSS class, not through Visible. Its markup is
            ' therefore always rendered, and the render script can find it by
            ' PanelNewTask.ClientID. Visible=False would drop it from the output and leave that
            ' lookup empty.
            __ctrl.CssClass = "HiddenToolBarPopupPanel ToolBarPopupPanel"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' The popup's markup comes from three resource slices (1340/422, 1762/402, 2164/324)
            ' interleaved with the controls. The middle one sits between the task type list and
            ' the New button. Their order and offsets must stay in step with the resource.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1340, 422, True))

            Dim child As Global.TCAdmin.SDK.Web.UI.Label

            child = Me.__BuildControlLabelTaskType

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.DropDownList

            child2 = Me.__BuildControlDropDownListTaskType

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1762, 402, True))

            Dim child3 As Global.TCAdmin.SDK.Web.UI.LinkButton

            child3 = Me.__BuildControlLinkButtonNewTask

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

            Dim child4 As Global.TCAdmin.SDK.Web.UI.HyperLink

            child4 = Me.__BuildControlHyperLinkCancel

            parser.AddParsedSubObject(child4)

            ' This last slice ends at 2164 + 324 = 2488, the offset where the Actions panel's
            ' slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2164, 324, True))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the scheduled tasks panel: a position:relative wrapper div holding the grid,
        ''' followed by the new task popup panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelScheduledTasks() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelScheduledTasks = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelScheduledTasks"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' The wrapper is position:relative, so absolutely positioned descendants place
            ' themselves against it rather than against the page.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""width:100%;height:100%;position:relative;"">" & vbCrLf & "                "))

            Dim child As interface_base_usercontrols_grid_grid_ascx

            child = Me.__BuildControlGridServiceScheduledTasks

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))

            Dim child2 As Global.TCAdmin.SDK.Web.UI.Panel

            child2 = Me.__BuildControlPanelNewTask

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Second page view, index 1. Its ID must equal the PageViewID of TabServiceScheduledTasks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPageViewScheduledTasks() As Global.Telerik.Web.UI.RadPageView

            Dim __ctrl As New Global.Telerik.Web.UI.RadPageView
            Me.PageViewScheduledTasks = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewScheduledTasks"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Panel

            child = Me.__BuildControlPanelScheduledTasks

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Placeholder for the action rows. It has no children when built, so the Actions page
        ''' shows only the markup around it until code adds controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Me.PlaceHolderActions = __ctrl
            __ctrl.ID = "PlaceHolderActions"

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Actions panel: a resource slice that opens a table, then PlaceHolderActions,
        ''' then a literal that adds a spacer row and closes the table. The slice ends at 2488 + 285
        ''' = 2773, where the script's first slice starts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelActions() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelActions = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelActions"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' The resource slice opens the table that the literal after the placeholder closes
            ' with </table>. PlaceHolderActions lands inside that table, so anything added to it
            ' must render as table rows to keep the markup valid.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2488, 285, True))

            Dim child As Global.TCAdmin.SDK.Web.UI.PlaceHolder

            child = Me.__BuildControlPlaceHolderActions

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Third page view, index 2. Its ID must equal the PageViewID of TabServiceActions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPageViewServiceActions() As Global.Telerik.Web.UI.RadPageView

            Dim __ctrl As New Global.Telerik.Web.UI.RadPageView
            Me.PageViewServiceActions = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewServiceActions"

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))

            Dim child As Global.TCAdmin.SDK.Web.UI.Panel

            child = Me.__BuildControlPanelActions

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the multi-page. Its three page views are added in the order service info,
        ''' scheduled tasks, actions, which is the same order as the tabs, so tab n selects page
        ''' view n.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlRadMultiPageServiceHome() As Global.Telerik.Web.UI.RadMultiPage

            Dim __ctrl As New Global.Telerik.Web.UI.RadMultiPage
            Me.RadMultiPageServiceHome = __ctrl
            __ctrl.SkinID = "RadMultiPage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadMultiPageServiceHome"
            ' This index matches the strip's SelectedIndex of 0.
            __ctrl.SelectedIndex = 0

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

            Dim child As Global.Telerik.Web.UI.RadPageView

            child = Me.__BuildControlPageViewServiceInfo

            parser.AddParsedSubObject(child)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

            Dim child2 As Global.Telerik.Web.UI.RadPageView

            child2 = Me.__BuildControlPageViewScheduledTasks

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

            Dim child3 As Global.Telerik.Web.UI.RadPageView

            child3 = Me.__BuildControlPageViewServiceActions

            parser.AddParsedSubObject(child3)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))

            Return __ctrl
        End Function

        ''' <summary>
        ''' Outermost panel. Its content is a BottomBorder div holding the tab strip, followed by
        ''' the multi-page. The strip and the multi-page are siblings linked only through
        ''' MultiPageID. IsHeaderContainer is set to True on this panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel
            Me.PanelContainer = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = True

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div class=""BottomBorder"">" & vbCrLf & "        "))

            Dim child As Global.Telerik.Web.UI.RadTabStrip

            child = Me.__BuildControlRadTabStripServiceHome

            parser.AddParsedSubObject(child)

            ' Closes the BottomBorder div, so only the tab strip sits inside it and the multi-page
            ' follows outside.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))

            Dim child2 As Global.Telerik.Web.UI.RadMultiPage

            child2 = Me.__BuildControlRadMultiPageServiceHome

            parser.AddParsedSubObject(child2)

            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))

            Return __ctrl
        End Function


        ''' <summary>
        ''' Entry point of the build, called from FrameworkInitialize with the control itself. It
        ''' sets the dynamic tab settings, builds the whole container tree, adds that tree as this
        ''' control's only child, and installs the custom render method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serviceinformation_ascx)

            ' DynamicTabsType is a plain string set on the base UserControl. It is assigned before
            ' any child control is built.
            DirectCast(__ctrl, Global.TCAdmin.SDK.Web.UI.UserControl).DynamicTabsType = "GameServiceInformation"
            ' DynamicTabsTabStrip must equal the ID given to the tab strip,
            ' "RadTabStripServiceHome". Because it is a string, renaming the strip without
            ' updating it fails only at run time.
            DirectCast(__ctrl, Global.TCAdmin.SDK.Web.UI.UserControl).DynamicTabsTabStrip = "RadTabStripServiceHome"

            Dim child As Global.TCAdmin.SDK.Web.UI.Panel

            child = Me.__BuildControlPanelContainer

            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' The container is the only child added to this control, which is what lets the render
            ' method take it as Controls(0).
            parser.AddParsedSubObject(child)
            ' SetRenderMethodDelegate makes the control call __Render__control1 instead of
            ' rendering its children itself. The delegate receives the writer and this control as
            ' parameterContainer.
            __ctrl.SetRenderMethodDelegate(AddressOf __Render__control1)

        End Sub

        ''' <summary>
        ''' This replaces normal child rendering. Only Controls(0), the PanelContainer, is rendered,
        ''' followed by the script. A control added to this user control after the container would
        ''' not appear in the output unless it is also written here.
        ''' </summary>
        Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)

            parameterContainer.Controls(0).RenderControl(__w)
            ' Opens the script block and starts toggleAutoUpdateCurrentStats. The text ends inside
            ' an open $get(" call, which the ClientID written next completes.
            __w.Write(vbCrLf & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function toggleAutoUpdateCurrentStats(serviceId) {" & vbCrLf & "        var cbx = $get(""")
            ' Rendered ClientIDs are written into the script instead of server IDs. The naming
            ' containers around this control prefix the IDs, and the $get lookups only match the
            ' rendered form.
            __w.Write(CheckBoxAutoRefresh.ClientID)
            ' The script text between the injected IDs comes from resource slices, given by offset
            ' and length with True marking them ASCII-only. The pieces form valid JavaScript only
            ' in this exact order, so moving or dropping one write breaks the whole script block.
            Me.WriteUTF8ResourceString(__w, 2773, 442, True)
            ' The checkbox ClientID is written a second time inside the same function, so both
            ' lookups refer to the same element.
            __w.Write(CheckBoxAutoRefresh.ClientID)
            ' The script's resource slices run end to end: 2773 + 442 = 3215, 3215 + 388 = 3603,
            ' 3603 + 544 = 4147, and so on up to 6891 + 617 = 7508. Changing one slice's length
            ' without moving the later offsets would cut the JavaScript in the wrong place.
            Me.WriteUTF8ResourceString(__w, 3215, 388, True)
            ' These tests work on the presence of the meter bars in the document. A row hidden on
            ' the server is not rendered at all, so $get for its bar returns null and the test
            ' treats that meter as absent.
            __w.Write(MeterBandwidthBar.ClientID)
            ' After the bandwidth lookup, the memory and CPU lookups are joined with ||. If only
            ' TRCurrentCpu is rendered, the memory lookup gives null but the CPU lookup gives the
            ' element, so these joined terms are still truthy.
            __w.Write(""") || $get(""")
            __w.Write(MeterMemoryBar.ClientID)
            __w.Write(""") || $get(""")
            __w.Write(MeterCpuBar.ClientID)
            ' getStatusCallBack is passed as both the success and the failure callback, so it has
            ' to handle an error result as well as a status result.
            __w.Write(""")) {" & vbCrLf & "            TCAdmin.CallBacks.ServiceManager.getStatus(serviceId, getStatusCallBack, getStatusCallBack);" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        if ($get(""")
            ' After the getStatus call, a second test begins with the players bar. The rest of
            ' that test comes from the following resource slice.
            __w.Write(MeterPlayersBar.ClientID)
            Me.WriteUTF8ResourceString(__w, 3603, 544, True)
            __w.Write(MeterBandwidthBar.ClientID)
            ' In this condition, the memory and CPU lookups are negated and joined with &&. When
            ' the condition holds, startAutoUpdateCurrentStats(this._ServiceId) is called and the
            ' function returns before any meter is updated.
            __w.Write(""") && !$get(""")
            __w.Write(MeterMemoryBar.ClientID)
            __w.Write(""") && !$get(""")
            __w.Write(MeterCpuBar.ClientID)
            __w.Write(""")) {" & vbCrLf & "                startAutoUpdateCurrentStats(this._ServiceId);" & vbCrLf & "            }" & vbCrLf & "            return;" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        var meterbar = $get(""")
            ' The players update code starts here. meterbar and metertext are bound by ClientID to
            ' the players bar and text, and the following resource slice uses them.
            __w.Write(MeterPlayersBar.ClientID)
            __w.Write(""");" & vbCrLf & "        var metertext = $get(""")
            __w.Write(MeterPlayersText.ClientID)
            Me.WriteUTF8ResourceString(__w, 4147, 883, True)
            ' The same negated && tail over the memory and CPU lookups appears again after the
            ' players code.
            __w.Write(MeterBandwidthBar.ClientID)
            __w.Write(""") && !$get(""")
            __w.Write(MeterMemoryBar.ClientID)
            __w.Write(""") && !$get(""")
            __w.Write(MeterCpuBar.ClientID)
            ' The next slice leads into the bandwidth update, which reuses the names meterbar and
            ' metertext. JavaScript lets var be declared again in the same scope, so each meter
            ' block simply rebinds the two names before using them.
            Me.WriteUTF8ResourceString(__w, 5030, 702, True)
            __w.Write(MeterBandwidthBar.ClientID)
            __w.Write(""");" & vbCrLf & "        var metertext = $get(""")
            __w.Write(MeterBandwidthText.ClientID)
            ' When the bandwidth bar exists, its width is always forced to 0% and only its text
            ' changes. Message_BandwidthPerSecond is used as the String.format pattern and must
            ' contain a {0} slot for the size that getFileSizeFromBytes gives for
            ' result.BandwidthLastSecond. With a pattern of "{0}/s", the text is that size
            ' followed by "/s".
            __w.Write(""");" & vbCrLf & "        if (meterbar) {" & vbCrLf & "            meterbar.style.width = ""0%"";" & vbCrLf & "            metertext.innerHTML = String.format(""")
            ' Message_BandwidthPerSecond is written between double quotes exactly as it stands, so
            ' its text has to be valid inside a JavaScript string literal. A double quote or a
            ' line break in it would end the literal early.
            __w.Write(Message_BandwidthPerSecond)
            __w.Write(""", getFileSizeFromBytes(result.BandwidthLastSecond));" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        var meterbar = $get(""")
            ' Memory meter lookups. The memory update code continues in the following resource
            ' slice.
            __w.Write(MeterMemoryBar.ClientID)
            __w.Write(""");" & vbCrLf & "        var metertext = $get(""")
            __w.Write(MeterMemoryText.ClientID)
            Me.WriteUTF8ResourceString(__w, 5732, 806, True)
            ' CPU meter lookups. The slice after them ends with a call that takes PanelNewTask's
            ' ClientID in single quotes.
            __w.Write(MeterCpuBar.ClientID)
            __w.Write(""");" & vbCrLf & "        var metertext = $get(""")
            __w.Write(MeterCpuText.ClientID)
            Me.WriteUTF8ResourceString(__w, 6538, 353, True)
            ' PanelNewTask.ClientID is written inside single quotes for the popup lookup. The
            ' panel must therefore be rendered, even while it looks hidden.
            __w.Write(PanelNewTask.ClientID)
            ' Closes the previous function and starts ShowSteamUpdateNotification. That function
            ' first stores a ClientID in idprefix, and the next write supplies it.
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ShowSteamUpdateNotification() {" & vbCrLf & "        var idprefix=""")
            ' Rendering requires a master page holding a "PageIcons" control with a "PageIcons1"
            ' child. If either is missing, FindControl returns Nothing and the chained ClientID
            ' call throws NullReferenceException during render.
            __w.Write(Me.Page.Master.FindControl("PageIcons").FindControl("PageIcons1").ClientID)
            ' After idprefix, this slice continues the function up to the point where the tooltip
            ' manager's ClientID is needed.
            Me.WriteUTF8ResourceString(__w, 6891, 617, True)
            ' FindControlById is called with "ToolTipManager", and the ClientID of the result is
            ' written into the script. The chained .ClientID call therefore needs that lookup to
            ' return a control during render.
            __w.Write(TCAdmin.SDK.Web.Utility.FindControlById("ToolTipManager").ClientID)
            __w.Write(""");" & vbCrLf & "        var tooltip = tooltipmanager.createToolTip(steamicon.get_element());" & vbCrLf & "        tooltip.set_text(""")
            ' Message_SteamUpdateAvailable goes into a double-quoted JavaScript string as it
            ' stands. Like the bandwidth pattern, it must not contain an unescaped double quote or
            ' a line break.
            __w.Write(Message_SteamUpdateAvailable)
            __w.Write(""");" & vbCrLf & "        tooltip.show();" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    ")
            ' The update alert is written only when the selected game has
            ' "__TCA:STEAM_API_GAME_VERSION" and the selected service either lacks that key or
            ' holds a different value for it. Both values pass through CStr, so the comparison is
            ' on strings. A game "1500" with a service "1498" gives the alert, and so does a game
            ' "1500" with a service that has no key. A game without the key never gives it,
            ' whatever the service holds. "1500" and "1500.0" count as different.
            If (TCAdmin.GameHosting.SDK.Objects.Game.GetSelectedGame().AppData.HasValue("__TCA:STEAM_API_GAME_VERSION") AndAlso TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService().AppData.HasValue("__TCA:STEAM_API_GAME_VERSION") AndAlso (CStr(TCAdmin.GameHosting.SDK.Objects.Game.GetSelectedGame().AppData("__TCA:STEAM_API_GAME_VERSION")) <> CStr(TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService().AppData("__TCA:STEAM_API_GAME_VERSION")))) OrElse (TCAdmin.GameHosting.SDK.Objects.Game.GetSelectedGame().AppData.HasValue("__TCA:STEAM_API_GAME_VERSION") AndAlso Not TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService().AppData.HasValue("__TCA:STEAM_API_GAME_VERSION")) Then
                ' remove_load with arguments.callee limits the handler to the first
                ' Sys.Application load. Without it, every partial postback that raises load again
                ' would show the tooltip again.
                __w.Write(vbCrLf & "    Sys.Application.add_load(function () { ShowSteamUpdateNotification(); Sys.Application.remove_load(arguments.callee); });" & vbCrLf & "    ")
            End If
            ' The closing tag is written whether or not the update alert was emitted, so the
            ' script block is always complete.
            __w.Write(vbCrLf & "</script>")
        End Sub


        ''' <summary>
        ''' Shared by every instance in the application domain. It becomes True once the first
        ''' constructor has read the string resource, and it is never reset.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the object returned by ReadStringResource. This class never inspects it and only
        ''' passes it to SetStringResourcePointer.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Each new instance runs the base constructor, sets its virtual path and, only on the
        ''' first instance, loads the shared string resource. The control tree is built in
        ''' FrameworkInitialize, not here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()

            ' Relative URLs and "~" paths in this control resolve against the folder of this
            ' virtual path.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceInformation.ascx"

            ' The string resource is read once and kept in shared fields for every instance in the
            ' application domain. Later instances only point at it in FrameworkInitialize.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource
                __initialized = True
            End If

        End Sub

        ''' <summary>
        ''' Runs during control initialization. The base implementation runs first, then the
        ''' resource pointer is set and __BuildControlTree builds every child. Once this returns,
        ''' each member assigned by the builders holds its control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()

            ' The string resource pointer must be set before the tree is built.
            ' CreateResourceBasedLiteralControl in the builders and WriteUTF8ResourceString at
            ' render both read slices out of it by offset and length.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub


        ''' <summary>
        ''' Context.Profile exposed as a DefaultProfile for use by this control.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException when the context profile is not a
                ' DefaultProfile.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False stops Page_Load-style methods from being wired by name. Handlers
                ' have to be attached explicitly, as the buttons' Click handlers are.
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The running application object exposed as global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' CType throws InvalidCastException when the application instance is not
                ' global_asax.
                Return CType(Context.ApplicationInstance, global_asax)
            End Get
        End Property


#End Region

    End Class
End Namespace
