' Builds part of a game service's details form as a control tree, one builder function per
' control. Each builder creates an SDK web control and stores it in the matching inherited field,
' so other page logic can reach it by name. It then applies the page skin, sets the ID and
' properties, and returns the control to its caller for adding to a parent. Custom ports 5 to 10
' each get a label, a numeric box and a check link, and each box's number format goes through its
' own helper. The placeholder builders mix literal table markup with child controls, so the order
' of the Add calls is the order in which the page renders them.
Imports Web.GameHosting
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web.UI
Imports System.Web.UI.WebControls

Namespace Global.ASP
Partial Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Web.GameHosting.GameDetails

    ''' <summary>
    ''' Creates the port 5 box and assigns it to the inherited field first, so the field already
    ''' points at this instance while it is being configured and afterwards.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxServiceCustomPort5() As TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox

        NumericTextBoxServiceCustomPort5 = __ctrl

        ' SkinID must be set before ApplyStyleSheetSkin, because the skin lookup uses it.
        ' Properties assigned after that call override whatever the skin set, so EmptyMessage and
        ' ToolTip here take precedence over skin values.
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "NumericTextBoxServiceCustomPort5"
        ' EmptyMessage is only the text shown while the box is empty. It does not give the box a
        ' value of 0.
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        ' Hands the box's own NumberFormat settings object to its helper, so the helper changes
        ' this box's format in place rather than a copy.
        Me.__BuildControl__control19(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the [ Check ] link beside the port 5 box. This builder sets only skin, ID and text,
    ''' with no event wiring or postback options.
    ''' </summary>
    Private Function __BuildControlLinkButtonCheckCustomPort5() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonCheckCustomPort5 = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonCheckCustomPort5"
        __ctrl.Text = "[ Check ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Turns view state off for the label because its text is fixed here and is rebuilt by this
    ''' builder on every request. Persisting it would only add to the page's view state.
    ''' </summary>
    Private Function __BuildControlLabelServiceCustomPort6() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelServiceCustomPort6 = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelServiceCustomPort6"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Custom Port 6:"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Receives a number format settings object, which is a reference type, so setting
    ''' AllowRounding here changes the format of the box that passed it. The rounding option
    ''' concerns values with more decimal places than the format permits.
    ''' </summary>
    Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)

        __ctrl.AllowRounding = True

    End Sub

    ''' <summary>
    ''' Follows the same order as the port 5 box: assign the field, set the skin, apply it, then
    ''' override with explicit properties.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxServiceCustomPort6() As TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox

        NumericTextBoxServiceCustomPort6 = __ctrl

        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "NumericTextBoxServiceCustomPort6"
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        ' Each port box has its own format helper, numbered 14 above the port. For example, port 6
        ' uses control20 and port 10 uses control24. Keep that pairing when adding or renumbering
        ' ports.
        Me.__BuildControl__control20(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 6 check link, with the same skin and text as every other port check link in
    ''' this class.
    ''' </summary>
    Private Function __BuildControlLinkButtonCheckCustomPort6() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonCheckCustomPort6 = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonCheckCustomPort6"
        __ctrl.Text = "[ Check ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 7 label, with view state off like the other fixed-text labels.
    ''' </summary>
    Private Function __BuildControlLabelServiceCustomPort7() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelServiceCustomPort7 = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelServiceCustomPort7"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Custom Port 7:"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 7 format helper. Its body is identical to the helpers for the other ports
    ''' and enables rounding only.
    ''' </summary>
    Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)

        __ctrl.AllowRounding = True

    End Sub

    ''' <summary>
    ''' Creates the port 7 numeric box, using the "NumericTextBoxUInt" skin shared by every custom
    ''' port box here.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxServiceCustomPort7() As TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox

        NumericTextBoxServiceCustomPort7 = __ctrl

        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "NumericTextBoxServiceCustomPort7"
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        ' Port 7 pairs with control21, following the port-plus-14 numbering.
        Me.__BuildControl__control21(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 7 check link.
    ''' </summary>
    Private Function __BuildControlLinkButtonCheckCustomPort7() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonCheckCustomPort7 = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonCheckCustomPort7"
        __ctrl.Text = "[ Check ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 8 label.
    ''' </summary>
    Private Function __BuildControlLabelServiceCustomPort8() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelServiceCustomPort8 = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelServiceCustomPort8"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Custom Port 8:"

        Return __ctrl
    End Function

    Private Sub __BuildControl__control22(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)

        __ctrl.AllowRounding = True

    End Sub

    ''' <summary>
    ''' Creates the port 8 numeric box, configured the same way as ports 5 to 7.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxServiceCustomPort8() As TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox

        NumericTextBoxServiceCustomPort8 = __ctrl

        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "NumericTextBoxServiceCustomPort8"
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        ' Port 8 pairs with control22.
        Me.__BuildControl__control22(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 8 check link.
    ''' </summary>
    Private Function __BuildControlLinkButtonCheckCustomPort8() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonCheckCustomPort8 = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonCheckCustomPort8"
        __ctrl.Text = "[ Check ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 9 label.
    ''' </summary>
    Private Function __BuildControlLabelServiceCustomPort9() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelServiceCustomPort9 = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelServiceCustomPort9"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Custom Port 9:"

        Return __ctrl
    End Function

    Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)

        __ctrl.AllowRounding = True

    End Sub

    ''' <summary>
    ''' Creates the port 9 numeric box.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxServiceCustomPort9() As TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox

        NumericTextBoxServiceCustomPort9 = __ctrl

        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "NumericTextBoxServiceCustomPort9"
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        ' Port 9 pairs with control23.
        Me.__BuildControl__control23(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 9 check link.
    ''' </summary>
    Private Function __BuildControlLinkButtonCheckCustomPort9() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonCheckCustomPort9 = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonCheckCustomPort9"
        __ctrl.Text = "[ Check ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 10 label, the last custom port label built in this class.
    ''' </summary>
    Private Function __BuildControlLabelServiceCustomPort10() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelServiceCustomPort10 = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelServiceCustomPort10"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Custom Port 10:"

        Return __ctrl
    End Function

    Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)

        __ctrl.AllowRounding = True

    End Sub

    ''' <summary>
    ''' Creates the port 10 numeric box.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxServiceCustomPort10() As TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox

        NumericTextBoxServiceCustomPort10 = __ctrl

        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "NumericTextBoxServiceCustomPort10"
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        ' Port 10 pairs with control24, the highest-numbered format helper referenced here.
        Me.__BuildControl__control24(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the port 10 check link.
    ''' </summary>
    Private Function __BuildControlLinkButtonCheckCustomPort10() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonCheckCustomPort10 = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonCheckCustomPort10"
        __ctrl.Text = "[ Check ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the game key caption label, with view state off because its text is constant.
    ''' </summary>
    Private Function __BuildControlLabelGameKey() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelGameKey = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelGameKey"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Game Key:"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the game key list. When data is bound, each item shows a record's GameKey field as
    ''' text and uses its KeyId as the value. For example, a record whose KeyId is 3 yields an item
    ''' whose SelectedValue is "3".
    ''' </summary>
    Private Function __BuildControlDropDownListGameKey() As TCAdmin.SDK.Web.UI.DropDownList

        Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList

        __ctrl = New TCAdmin.SDK.Web.UI.DropDownList

        DropDownListGameKey = __ctrl

        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "DropDownListGameKey"
        __ctrl.DataTextField = "GameKey"
        __ctrl.DataValueField = "KeyId"
        __ctrl.ToolTip = "The game key assigned to the service."
        ' Starts hidden. A server control with Visible False is not rendered into the HTML at all,
        ' so the list appears only if later code sets Visible to True.
        __ctrl.Visible = False

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the game key hyperlink. Only skin and ID are set here, so its text and navigate URL
    ''' stay at their defaults unless assigned later.
    ''' </summary>
    Private Function __BuildControlHyperLinkGameKey() As TCAdmin.SDK.Web.UI.HyperLink

        Dim __ctrl As TCAdmin.SDK.Web.UI.HyperLink

        __ctrl = New TCAdmin.SDK.Web.UI.HyperLink

        HyperLinkGameKey = __ctrl

        __ctrl.SkinID = "HyperLink"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "HyperLinkGameKey"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the [ Change ] link for the game key. Unlike the Preview link, it sets
    ''' AvailableInDemoMode to False.
    ''' </summary>
    Private Function __BuildControlLinkButtonChangeGameKey() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonChangeGameKey = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonChangeGameKey"
        __ctrl.AvailableInDemoMode = False
        __ctrl.Text = "[ Change ]"
        __ctrl.ToolTip = "Change the assigned key. If the current key is not reusable it will be deleted."

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the override checkbox. It has no AutoPostBack, so toggling it never posts back and
    ''' the change is handled only by the client script in its onclick attribute.
    ''' </summary>
    Private Function __BuildControlCheckBoxOverrideCommandLine() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxOverrideCommandLine = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxOverrideCommandLine"
        __ctrl.Text = "Override commandline"
        ' The attribute is written into the rendered markup as is. It passes the checkbox element
        ' to a page script function named overrideCommandLine, which must exist on the page or the
        ' click raises a script error.
        __ctrl.Attributes("onclick") = "overrideCommandLine(this);"
        __ctrl.ToolTip = "Enable if you want to specify a custom commandline. Enter the commandline below."

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the caption label shown beside the command line text box.
    ''' </summary>
    Private Function __BuildControlLabelOverrideCommandLine() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelOverrideCommandLine = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelOverrideCommandLine"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Commandline:"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the command line text box.
    ''' </summary>
    Private Function __BuildControlTextBoxOverrideCommandLine() As TCAdmin.SDK.Web.UI.TextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox

        __ctrl = New TCAdmin.SDK.Web.UI.TextBox

        TextBoxOverrideCommandLine = __ctrl

        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "TextBoxOverrideCommandLine"
        ' Renders disabled. Browsers do not submit disabled inputs, so the text reaches the server
        ' only if client script enables the box before submit.
        __ctrl.Enabled = False

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the [ Preview ] link for the command line. It sets AvailableInDemoMode to True, the
    ''' opposite of the Change link's setting.
    ''' </summary>
    Private Function __BuildControlLinkButtonPreviewCommandLine() As TCAdmin.SDK.Web.UI.LinkButton

        Dim __ctrl As TCAdmin.SDK.Web.UI.LinkButton

        __ctrl = New TCAdmin.SDK.Web.UI.LinkButton

        LinkButtonPreviewCommandLine = __ctrl

        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LinkButtonPreviewCommandLine"
        __ctrl.AvailableInDemoMode = True
        __ctrl.Text = "[ Preview ]"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the game switching checkbox. AutoPostBack True makes each toggle post the page back
    ''' at once, so server code can react, whereas the override checkbox is handled in the browser.
    ''' </summary>
    Private Function __BuildControlCheckBoxEnableGameSwitching() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxEnableGameSwitching = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckBoxEnableGameSwitching"
        __ctrl.AutoPostBack = True
        __ctrl.Text = "Enable game switching"
        __ctrl.ToolTip = "Allows you to switch to a different game. Remember to enable game switching in the game's feature permissions tab."

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the allowed games caption. It sets Text before EnableViewState, but both come after
    ''' the skin, so the order between them does not matter.
    ''' </summary>
    Private Function __BuildControlLabelGameSwitchingAllowedGames() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelGameSwitchingAllowedGames = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelGameSwitchingAllowedGames"
        __ctrl.Text = "Allowed Games:"
        __ctrl.EnableViewState = False

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the allowed games list box. No SkinID is set before ApplyStyleSheetSkin, so the
    ''' theme's default skin for this control type applies, not a named one.
    ''' </summary>
    Private Function __BuildControlListBoxGameSwitchingAllowedGames() As TCAdmin.SDK.Web.UI.ListBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.ListBox

        __ctrl = New TCAdmin.SDK.Web.UI.ListBox

        ListBoxGameSwitchingAllowedGames = __ctrl

        __ctrl.ApplyStyleSheetSkin(Page)
        ' Sets an inline style rather than a skin property, so the minimum width holds whatever
        ' the applied skin contains.
        __ctrl.Attributes("style") = "min-width:300px"
        __ctrl.ID = "ListBoxGameSwitchingAllowedGames"
        ' Items bind the Name field as text and GameId as value. Multiple selection lets the user
        ' pick several games, and the box shows 8 rows at a time.
        __ctrl.DataTextField = "Name"
        __ctrl.DataValueField = "GameId"
        __ctrl.SelectionMode = ListSelectionMode.Multiple
        __ctrl.Rows = 8
        __ctrl.ToolTip = "Select the games that the user can switch to."

        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the allowed games row. It starts hidden, so neither the label nor the list box renders
    ''' until Visible becomes True. Both children are still built and assigned to their fields, so
    ''' code can fill and read them while hidden.
    ''' </summary>
    Private Function __BuildControlPlaceHolderGameSwitchingAllowedGames() As TCAdmin.SDK.Web.UI.PlaceHolder

        Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim LabelControl As TCAdmin.SDK.Web.UI.Label
        Dim ListBoxControl As TCAdmin.SDK.Web.UI.ListBox

        __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder

        PlaceHolderGameSwitchingAllowedGames = __ctrl

        __ctrl.ID = "PlaceHolderGameSwitchingAllowedGames"
        __ctrl.Visible = False
        With __ctrl
            ' Opens a table row and its name cell. The literal markup contains no table tag, so
            ' this placeholder only produces valid HTML inside an enclosing table.
            .Controls.Add(New System.Web.UI.LiteralControl(vbNewLine & "                            <tr>" & vbNewLine & "                                <td class=""FieldName Top"">" & vbNewLine & "                                    "))
            LabelControl = Me.__BuildControlLabelGameSwitchingAllowedGames()
            .Controls.Add(LabelControl)
            ' Closes the name cell and opens the value cell. Moving any Add call would put the
            ' label or the list box in the wrong cell.
            .Controls.Add(New System.Web.UI.LiteralControl("</td>" & vbNewLine & "                                <td class=""FieldValue Top"">" & vbNewLine & "                                    "))
            ListBoxControl = Me.__BuildControlListBoxGameSwitchingAllowedGames()
            .Controls.Add(ListBoxControl)
            ' Closes the value cell and the row, balancing the tags opened above, so the
            ' placeholder emits exactly one complete row.
            .Controls.Add(New System.Web.UI.LiteralControl(vbNewLine & "                                </td>" & vbNewLine & "                            </tr>" & vbNewLine & "                        "))
        End With

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the game switching section, which renders by default: one row holding the checkbox,
    ''' followed by the nested allowed games placeholder.
    ''' </summary>
    Private Function __BuildControlPlaceHolderTemp() As TCAdmin.SDK.Web.UI.PlaceHolder

        Dim __ctrl As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim CheckBoxEnableGameSwitchingControl As TCAdmin.SDK.Web.UI.CheckBox
        Dim PlaceHolderGameSwitchingAllowedGamesControl As TCAdmin.SDK.Web.UI.PlaceHolder

        __ctrl = New TCAdmin.SDK.Web.UI.PlaceHolder

        PlaceHolderTemp = __ctrl

        __ctrl.ID = "PlaceHolderTemp"
        __ctrl.Visible = True
        With __ctrl
            ' The name cell is left empty, so the checkbox lines up under the value column of the
            ' surrounding table.
            .Controls.Add(New System.Web.UI.LiteralControl(vbNewLine & "                        <tr>" & vbNewLine & "                            <td class=""FieldName"">" & vbNewLine & "                            </td>" & vbNewLine & "                            <td class=""FieldValue"">" & vbNewLine & "                                "))
            CheckBoxEnableGameSwitchingControl = Me.__BuildControlCheckBoxEnableGameSwitching()
            .Controls.Add(CheckBoxEnableGameSwitchingControl)
            .Controls.Add(New System.Web.UI.LiteralControl(vbNewLine & "                            </td>" & vbNewLine & "                        </tr>" & vbNewLine & "                        "))
            ' Nests the allowed games placeholder inside this one. Hiding PlaceHolderTemp removes
            ' both rows, while the inner placeholder stays hidden on its own until it is made
            ' visible.
            PlaceHolderGameSwitchingAllowedGamesControl = Me.__BuildControlPlaceHolderGameSwitchingAllowedGames()
            .Controls.Add(PlaceHolderGameSwitchingAllowedGamesControl)
        End With

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the billing id caption label.
    ''' </summary>
    Private Function __BuildControlLabelBillingId() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelBillingId = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelBillingId"
        __ctrl.Text = "Billing Id:"
        __ctrl.EnableViewState = False

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the billing id text box.
    ''' </summary>
    Private Function __BuildControlTextBoxBillingId() As TCAdmin.SDK.Web.UI.TextBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox

        __ctrl = New TCAdmin.SDK.Web.UI.TextBox

        TextBoxBillingId = __ctrl

        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "TextBoxBillingId"
        ' MaxLength renders as the input's maxlength attribute, limiting typing in the browser to
        ' 25 characters. The property does not shorten a longer value that is posted anyway.
        __ctrl.MaxLength = 25
        __ctrl.ToolTip = "The service's id in your billing software."

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the billing status caption label.
    ''' </summary>
    Private Function __BuildControlLabelBillingStatus() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        LabelBillingStatus = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LabelBillingStatus"
        __ctrl.Text = "Billing Status:"
        __ctrl.EnableViewState = False

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the billing status list.
    ''' </summary>
    Private Function __BuildControlDropDownListBillingStatus() As TCAdmin.SDK.Web.UI.DropDownList

        Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList

        __ctrl = New TCAdmin.SDK.Web.UI.DropDownList

        DropDownListBillingStatus = __ctrl

        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "DropDownListBillingStatus"
        ' Names the enum type and its assembly as plain strings, so renaming or moving that enum
        ' is not caught at compile time and shows up only at run time.
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.ToolTip = "The service's status in your billing software."

        Return __ctrl
    End Function

End Class
End Namespace
