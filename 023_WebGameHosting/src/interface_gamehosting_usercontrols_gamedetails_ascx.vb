' Builds part of the game details control's child tree and hands each new control to a field of
' the GameDetails base class, so base-class code can read and fill the controls through those
' fields. Every builder follows the same steps: create the control, store it in its field, set
' SkinID, apply the page's stylesheet skin, set the ID and fixed text or tooltip, then return it.
' The ports page view builder calls its label and input builders in a fixed order and adds literal
' HTML between them. Together they form one two-column table of field names and field values.
' Moving a builder call or a literal changes where the control lands in that table.
Imports Web.GameHosting
Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Web.GameHosting.GameDetails

        ''' <summary>
        ''' Marks the builder as non-user code, so a debugger using Just My Code steps over it. It
        ''' builds the ports tab as one RadPageView. Its children are added strictly in call order:
        ''' option checkboxes first, then one label and numeric box for each fixed port, then the
        ''' increment, then the expression variables, then one label and text box for each port
        ''' expression.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewGamePorts() As Telerik.Web.UI.RadPageView
            ' The view is created first so every child below can be attached to it.
            Dim pageView As New Telerik.Web.UI.RadPageView()
            ' Stores the view in the inherited field before any child is added. Base-class code
            ' then reaches the tab through PageViewGamePorts, not through the return value.
            Me.PageViewGamePorts = pageView
            ' SkinID must be set before ApplyStyleSheetSkin, because the skin lookup uses it.
            ' Otherwise the view gets the default skin or none.
            pageView.SkinID = "RadPageView"
            ' Applies the page's stylesheet theme now, so any property set later in this method
            ' overrides the skin's value rather than being overwritten by it.
            pageView.ApplyStyleSheetSkin(Me.Page)
            ' The ID becomes part of the naming path of every child. Renaming it changes client
            ' IDs and breaks matching of posted data and view state for the whole tab.
            pageView.ID = "PageViewGamePorts"
            ' Casting to IParserAccessor exposes AddParsedSubObject. The view then receives
            ' children the same way it would from parsed markup, each one appended after the last.
            Dim parser As System.Web.UI.IParserAccessor = pageView
            ' Adds the first piece of markup from the control's resources, not from an inline
            ' string. It comes before the first checkbox, so the checkbox is rendered inside it.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3040, 423, True))
            ' Builds the first option checkbox. The builder also fills the matching base-class
            ' field, so only the returned object is needed here to attach it.
            Dim checkBoxOnlyUsePrimaryIP As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxOnlyUsePrimaryIP()
            parser.AddParsedSubObject(checkBoxOnlyUsePrimaryIP)
            ' Closes the cell and row that hold the previous checkbox. It then opens a row with an
            ' empty FieldName cell, so the next checkbox sits in the value column like the row
            ' above it.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim checkBoxOnlyUseDefaultPorts As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxOnlyUseDefaultPorts()
            parser.AddParsedSubObject(checkBoxOnlyUseDefaultPorts)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            ' The third option row uses the same empty-label layout as the two before it. Options
            ' that need no caption are added with only the closing and opening literal around
            ' them.
            Dim checkBoxSupportsIpv6 As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxSupportsIpv6()
            parser.AddParsedSubObject(checkBoxSupportsIpv6)
            ' After the last checkbox this literal opens a FieldName cell and leaves it open. The
            ' label built next is placed inside it, which starts the captioned rows that follow.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelUniquePorts As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelUniquePorts()
            parser.AddParsedSubObject(labelUniquePorts)
            ' Closes the caption cell and opens the matching FieldValue cell. Each captioned row
            ' follows this order: label, this literal, input, then a literal that closes the row
            ' and opens the next caption cell.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            ' The unique-ports choice is the only drop-down list on the tab. Every other value
            ' input here is a numeric box or a text box.
            Dim dropDownListUniquePorts As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListUniquePorts()
            parser.AddParsedSubObject(dropDownListUniquePorts)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelGamePort As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelGamePort()
            parser.AddParsedSubObject(labelGamePort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            ' Numeric boxes hold the fixed port values. The game, query and RCON ports come first,
            ' then ten custom ports numbered 1 to 10, each in its own captioned row.
            Dim numericTextBoxGamePort As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxGamePort()
            parser.AddParsedSubObject(numericTextBoxGamePort)
            ' This closing literal is the same one used after every captioned input. If a row is
            ' added or removed, its label, middle literal, input and closing literal must move
            ' together, or the table loses balance.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelQueryPort As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelQueryPort()
            parser.AddParsedSubObject(labelQueryPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxQueryPort As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxQueryPort()
            parser.AddParsedSubObject(numericTextBoxQueryPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelRconPort As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelRconPort()
            parser.AddParsedSubObject(labelRconPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxRConPort As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxRConPort()
            parser.AddParsedSubObject(numericTextBoxRConPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            ' Custom ports 1 to 10 repeat the captioned-row pattern, one label and one numeric box
            ' each. The numbers in the names match the order on screen.
            Dim labelCustomPort1 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort1()
            parser.AddParsedSubObject(labelCustomPort1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort1 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort1()
            parser.AddParsedSubObject(numericTextBoxCustomPort1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort2 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort2()
            parser.AddParsedSubObject(labelCustomPort2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort2 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort2()
            parser.AddParsedSubObject(numericTextBoxCustomPort2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort3 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort3()
            parser.AddParsedSubObject(labelCustomPort3)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort3 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort3()
            parser.AddParsedSubObject(numericTextBoxCustomPort3)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort4 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort4()
            parser.AddParsedSubObject(labelCustomPort4)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort4 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort4()
            parser.AddParsedSubObject(numericTextBoxCustomPort4)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort5 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort5()
            parser.AddParsedSubObject(labelCustomPort5)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort5 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort5()
            parser.AddParsedSubObject(numericTextBoxCustomPort5)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort6 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort6()
            parser.AddParsedSubObject(labelCustomPort6)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort6 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort6()
            parser.AddParsedSubObject(numericTextBoxCustomPort6)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort7 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort7()
            parser.AddParsedSubObject(labelCustomPort7)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort7 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort7()
            parser.AddParsedSubObject(numericTextBoxCustomPort7)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort8 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort8()
            parser.AddParsedSubObject(labelCustomPort8)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort8 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort8()
            parser.AddParsedSubObject(numericTextBoxCustomPort8)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort9 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort9()
            parser.AddParsedSubObject(labelCustomPort9)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort9 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort9()
            parser.AddParsedSubObject(numericTextBoxCustomPort9)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort10 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort10()
            parser.AddParsedSubObject(labelCustomPort10)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxCustomPort10 As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxCustomPort10()
            parser.AddParsedSubObject(numericTextBoxCustomPort10)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            ' Follows the last custom port with the port increment value, still in a label and
            ' numeric box row.
            Dim labelPortIncrement As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPortIncrement()
            parser.AddParsedSubObject(labelPortIncrement)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim numericTextBoxGamePortIncrement As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxGamePortIncrement()
            parser.AddParsedSubObject(numericTextBoxGamePortIncrement)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            ' Starts the expression section. Its caption row holds the variable selector instead
            ' of a plain input.
            Dim labelPortExpressionVariables As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPortExpressionVariables()
            parser.AddParsedSubObject(labelPortExpressionVariables)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            ' Builds the embedded variables selection user control. Its type is the page class for
            ' that control, so it is attached like any other child.
            Dim portExpressionVariables As interface_gamehosting_usercontrols_objectselection_variables_ascx = __BuildControlPortExpressionVariables()
            parser.AddParsedSubObject(portExpressionVariables)
            ' The insert hyperlink is added right after the variables selector, with no literal in
            ' between. Both render in the same FieldValue cell, side by side.
            Dim hyperLinkInsertPortExpressions As TCAdmin.SDK.Web.UI.HyperLink = __BuildControlHyperLinkInsertPortExpressions()
            parser.AddParsedSubObject(hyperLinkInsertPortExpressions)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            ' Expression rows use plain text boxes, not numeric boxes, because an expression is
            ' free text and not a single number. The query and RCON expressions come first.
            Dim labelQueryPortExpression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelQueryPortExpression()
            parser.AddParsedSubObject(labelQueryPortExpression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxQueryPortExpression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxQueryPortExpression()
            parser.AddParsedSubObject(textBoxQueryPortExpression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelRConPortExpression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelRConPortExpression()
            parser.AddParsedSubObject(labelRConPortExpression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxRConPortExpression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxRConPortExpression()
            parser.AddParsedSubObject(textBoxRConPortExpression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            ' Ten custom-port expression rows follow, numbered 1 to 10 to match the custom port
            ' rows above them.
            Dim labelCustomPort1Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort1Expression()
            parser.AddParsedSubObject(labelCustomPort1Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort1Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort1Expression()
            parser.AddParsedSubObject(textBoxCustomPort1Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort2Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort2Expression()
            parser.AddParsedSubObject(labelCustomPort2Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort2Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort2Expression()
            parser.AddParsedSubObject(textBoxCustomPort2Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort3Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort3Expression()
            parser.AddParsedSubObject(labelCustomPort3Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort3Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort3Expression()
            parser.AddParsedSubObject(textBoxCustomPort3Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort4Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort4Expression()
            parser.AddParsedSubObject(labelCustomPort4Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort4Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort4Expression()
            parser.AddParsedSubObject(textBoxCustomPort4Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort5Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort5Expression()
            parser.AddParsedSubObject(labelCustomPort5Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort5Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort5Expression()
            parser.AddParsedSubObject(textBoxCustomPort5Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort6Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort6Expression()
            parser.AddParsedSubObject(labelCustomPort6Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort6Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort6Expression()
            parser.AddParsedSubObject(textBoxCustomPort6Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort7Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort7Expression()
            parser.AddParsedSubObject(labelCustomPort7Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort7Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort7Expression()
            parser.AddParsedSubObject(textBoxCustomPort7Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort8Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort8Expression()
            parser.AddParsedSubObject(labelCustomPort8Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort8Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort8Expression()
            parser.AddParsedSubObject(textBoxCustomPort8Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort9Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort9Expression()
            parser.AddParsedSubObject(labelCustomPort9Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort9Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort9Expression()
            parser.AddParsedSubObject(textBoxCustomPort9Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            Dim labelCustomPort10Expression As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomPort10Expression()
            parser.AddParsedSubObject(labelCustomPort10Expression)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            Dim textBoxCustomPort10Expression As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomPort10Expression()
            parser.AddParsedSubObject(textBoxCustomPort10Expression)
            ' After the last expression input, this literal closes the row and adds a spacer row
            ' whose cell spans both columns. It then closes the table. It must stay the final
            ' child, or later controls would render outside the table.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            ' Returns the view that is already stored in PageViewGamePorts. The caller only needs
            ' the return value to attach the view to its own parent.
            Return pageView
        End Function

        ''' <summary>
        ''' Builds the checkbox for starting the server on CPU 0. It only sets text and tooltip.
        ''' Whether it starts checked is left to the skin or to base-class code that reads the
        ''' CheckBoxAlwaysStartCPU0 field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxAlwaysStartCPU0() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            ' Assigns the inherited field first. Base-class code that loads or saves this option
            ' works through the field, so a checkbox not stored here would never be read.
            Me.CheckBoxAlwaysStartCPU0 = checkBox
            checkBox.SkinID = "CheckBox"
            ' Skin values are applied before the text and tooltip below, so those fixed strings
            ' win over anything the CheckBox skin sets.
            checkBox.ApplyStyleSheetSkin(Me.Page)
            ' The ID keys posted checkbox state to this control. Changing it loses the checked
            ' value across postbacks.
            checkBox.ID = "CheckBoxAlwaysStartCPU0"
            checkBox.Text = "Always start on CPU 0"
            checkBox.ToolTip = "Enable if you want the game server to be started using CPU 0. The game server is set to use all CPUs after a few seconds. This can fix a problem with CPU affinity on Halflife games."
            Return checkBox
        End Function

        ''' <summary>
        ''' Builds the interact-with-desktop checkbox with the same steps: field, skin, ID, caption
        ''' and explanatory tooltip. No checked state is set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableInteractDesktop() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnableInteractDesktop = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxEnableInteractDesktop"
            checkBox.Text = "Enable interact with desktop"
            ' The tooltip states a condition for using the console view, namely being logged in to
            ' the server's desktop console. It is help text only; nothing here enforces it.
            checkBox.ToolTip = "Enable if you want to be able to view the game server's console in remote desktop. You must be logged in to the server's desktop console."
            Return checkBox
        End Function

        ''' <summary>
        ''' Builds the checkbox that lets users see the list of configuration files. Base-class code
        ''' reads its value through CheckBoxEnableConfigFilesIcon.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableConfigFilesIcon() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnableConfigFilesIcon = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxEnableConfigFilesIcon"
            checkBox.Text = "Enable the configuration files icon"
            checkBox.ToolTip = "Enable if you want the user to be able to view a list of the game server's configuration files."
            Return checkBox
        End Function

        ''' <summary>
        ''' Builds the log viewer checkbox. The log file extensions text box built further down
        ''' describes which files this viewer lists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableLogViewer() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnableLogViewer = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxEnableLogViewer"
            checkBox.Text = "Enable the log viewer"
            checkBox.ToolTip = "Enable if you want the user to be able to view a list of the game server's log files and download or view them from the server."
            Return checkBox
        End Function

        ''' <summary>
        ''' Builds the caption label for the log extensions field. Labels here set their text in
        ''' code on every build.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelLogExtensions() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLogExtensions = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLogExtensions"
            ' View state is turned off because the text is set again each time the control is
            ' built. Keeping it would only add to the page's view state with no effect.
            label.EnableViewState = False
            label.Text = "Log Files:"
            Return label
        End Function

        ''' <summary>
        ''' Builds the log extensions text box. It has a default value and a length limit, which the
        ''' option checkboxes do not have.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLogExtensions() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxLogExtensions = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxLogExtensions"
            ' MaxLength 255 limits what the browser lets a user type. Posted values are not
            ' trimmed here, so any server-side limit must be checked elsewhere.
            textBox.MaxLength = 255
            ' The tooltip gives the expected format: patterns separated by semicolons, for example
            ' *.log;*.txt. Code that parses this value must split on ';' to match it.
            textBox.ToolTip = "Enter the extensions of the game server's log files. You can specify more than one extension by separating with ';'. For example *.log;*.txt"
            ' Defaults the field to *.log. If base-class code does not load a stored value, this
            ' is what a new entry shows and saves.
            textBox.Text = "*.log"
            Return textBox
        End Function

        ''' <summary>
        ''' Builds the caption for the branded text field. View state is off for the same reason as
        ''' the log extensions label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelBrandedText() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelBrandedText = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelBrandedText"
            label.EnableViewState = False
            label.Text = "Branded Text:"
            Return label
        End Function

        ''' <summary>
        ''' Builds the branded text box. Unlike the log extensions box it has no default, so it
        ''' starts empty unless base-class code fills it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxBrandedText() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxBrandedText = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxBrandedText"
            ' Uses the same 255-character browser limit as the log extensions box.
            textBox.MaxLength = 255
            textBox.ToolTip = "Enter the text that is added to the game server's hostname if branding is enabled."
            Return textBox
        End Function

        ''' <summary>
        ''' Builds the checkbox that chooses whether a space separates the brand from the hostname.
        ''' It works together with the branded text box and the at-end checkbox below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxSpaceBrandedText() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxSpaceBrandedText = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxSpaceBrandedText"
            checkBox.Text = "Add a space between brand and hostname"
            checkBox.ToolTip = "Enable if a space should be added between the game server's hostname and brand."
            Return checkBox
        End Function

        ''' <summary>
        ''' Builds the checkbox that places the brand after the hostname instead of before it.
        ''' Combined with the space option, it decides how the two strings are joined.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxBrandedTextAtEnd() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxBrandedTextAtEnd = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxBrandedTextAtEnd"
            checkBox.Text = "Place branded text at the end"
            ' The tooltip is the only text describing the placement rule. The joining itself
            ' happens outside this builder.
            checkBox.ToolTip = "Enable if the brand should be placed at the end of the hostname."
            Return checkBox
        End Function
    End Class
End Namespace
