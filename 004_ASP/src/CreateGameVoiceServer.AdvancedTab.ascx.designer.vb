Namespace ASP
    Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
        Inherits Global.Web.GameHosting.CreateGameVoiceServer1

        Private Shared __stringResource As Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlCheckBoxDeleteOwner() As Global.TCAdmin.SDK.Web.UI.CheckBox

            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()

            Me.CheckBoxDeleteOwner = __ctrl

            '
            'CheckBoxDeleteOwner
            '
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxDeleteOwner"
            __ctrl.Text = "Delete the owner"

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control171() As Global.System.Web.UI.HtmlControls.HtmlTableCell

            Dim __parser As Global.System.Web.UI.IParserAccessor
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __control172 As Global.TCAdmin.SDK.Web.UI.CheckBox

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

            '
            '__ctrl
            '
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control172 = Me.__BuildControlCheckBoxDeleteOwner()
            __parser.AddParsedSubObject(__control172)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control169(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
            __ctrl1 = Me.__BuildControl__control170()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
            __ctrl2 = Me.__BuildControl__control171()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlTRDeleteOwner() As Global.System.Web.UI.HtmlControls.HtmlTableRow

            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

            Me.TRDeleteOwner = __ctrl

            '
            'TRDeleteOwner
            '
            __ctrl.ID = "TRDeleteOwner"

            Me.__BuildControl__control169(__ctrl.Cells)

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPanelAdvanced() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __parser As Global.System.Web.UI.IParserAccessor
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __control173 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __control174 As Global.ASP.interface_base_usercontrols_objectselection_datetime_ascx
            Dim __control175 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __control176 As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __control177 As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __control178 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __control179 As Global.ASP.interface_base_usercontrols_objectselection_datetime_ascx
            Dim __control180 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __control181 As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __control182 As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __control183 As Global.TCAdmin.SDK.Web.UI.Label

            __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()

            Me.PanelAdvanced = __ctrl

            '
            'PanelAdvanced
            '
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelAdvanced"

            __parser = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1505, 311, True))
            __control173 = Me.__BuildControlLabelScheduleCreation()
            __parser.AddParsedSubObject(__control173)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td class=""" & _
                        "FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control176 = Me.__BuildControlRadioButtonCreateNow()
            __parser.AddParsedSubObject(__control176)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control177 = Me.__BuildControlRadioButtonCreateTime()
            __parser.AddParsedSubObject(__control177)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                        "  </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td cla" & _
                        "ss=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control178 = Me.__BuildControlLabelCreateTime()
            __parser.AddParsedSubObject(__control178)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td class=""" & _
                        "FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control179 = Me.__BuildControlDateTimeCreationTime()
            __parser.AddParsedSubObject(__control179)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                        "  </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td cla" & _
                        "ss=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control180 = Me.__BuildControlLabelScheduleDeletion()
            __parser.AddParsedSubObject(__control180)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td class=""" & _
                        "FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control181 = Me.__BuildControlRadioButtonDontDelete()
            __parser.AddParsedSubObject(__control181)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control182 = Me.__BuildControlRadioButtonDeleteTime()
            __parser.AddParsedSubObject(__control182)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                        "  </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td cla" & _
                        "ss=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control183 = Me.__BuildControlLabelDeleteTime()
            __parser.AddParsedSubObject(__control183)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td class=""" & _
                        "FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
            __control174 = Me.__BuildControlDateTimeDeletionTime()
            __parser.AddParsedSubObject(__control174)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                        "  </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
            __control175 = Me.__BuildControlTRDeleteOwner()
            __parser.AddParsedSubObject(__control175)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td cla" & _
                        "ss=""TCAdmin_VerticalSpacer"" colspan=""2"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
                        "              </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPageViewAdvanced() As Global.Telerik.Web.UI.RadPageView

            Dim __parser As Global.System.Web.UI.IParserAccessor
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView
            Dim __control184 As Global.TCAdmin.SDK.Web.UI.Panel

            __ctrl = New Global.Telerik.Web.UI.RadPageView()

            Me.PageViewAdvanced = __ctrl

            '
            'PageViewAdvanced
            '
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewAdvanced"

            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
            __control184 = Me.__BuildControlPanelAdvanced()
            __parser.AddParsedSubObject(__control184)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadMultiPageCreateGameServer() As Global.Telerik.Web.UI.RadMultiPage

            Dim __parser As Global.System.Web.UI.IParserAccessor
            Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
            Dim __control185 As Global.Telerik.Web.UI.RadPageView
            Dim __control186 As Global.Telerik.Web.UI.RadPageView
            Dim __control187 As Global.Telerik.Web.UI.RadPageView
            Dim __control188 As Global.Telerik.Web.UI.RadPageView

            __ctrl = New Global.Telerik.Web.UI.RadMultiPage()

            Me.RadMultiPageCreateGameServer = __ctrl

            '
            'RadMultiPageCreateGameServer
            '
            __ctrl.SkinID = "RadMultiPage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadMultiPageCreateGameServer"
            __ctrl.SelectedIndex = 0
            __ctrl.ScrollBars = Global.Telerik.Web.UI.MultiPageScrollBars.Auto

            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
            __control185 = Me.__BuildControlPageViewServiceOwner()
            __parser.AddParsedSubObject(__control185)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
            __control186 = Me.__BuildControlPageViewCreateGameServer()
            __parser.AddParsedSubObject(__control186)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
            __control187 = Me.__BuildControlPageViewCreateVoiceServer()
            __parser.AddParsedSubObject(__control187)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
            __control188 = Me.__BuildControlPageViewAdvanced()
            __parser.AddParsedSubObject(__control188)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel

            Dim __parser As Global.System.Web.UI.IParserAccessor
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __control189 As Global.Telerik.Web.UI.RadTabStrip
            Dim __control190 As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim __control191 As Global.Telerik.Web.UI.RadMultiPage

            __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()

            Me.PanelContainer = __ctrl

            '
            'PanelContainer
            '
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = True

            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
            __control189 = Me.__BuildControlRadTabStripCreateGameServer()
            __parser.AddParsedSubObject(__control189)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
            __control190 = Me.__BuildControlTabToolBar1()
            __parser.AddParsedSubObject(__control190)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            __control191 = Me.__BuildControlRadMultiPageCreateGameServer()
            __parser.AddParsedSubObject(__control191)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))

            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadScriptBlock() As Global.Telerik.Web.UI.RadScriptBlock

            Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock

            __ctrl = New Global.Telerik.Web.UI.RadScriptBlock()

            Me.RadScriptBlock = __ctrl

            '
            'RadScriptBlock
            '
            __ctrl.ID = "RadScriptBlock"
            __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock))

            Return __ctrl
        End Function

        Private Sub __RenderRadScriptBlock(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 1816, 511, True)
            __w.Write(Me.CheckBoxGameServerAutomaticPort.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        tbx = $find('")
            __w.Write(Me.NumericTextBoxGameServerPort.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        if(cbx.checked)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            tbx.disable();" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        else" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & _
                "tbx.enable();" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
                " function gameServerPrivateSlots()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        cbx = $get('")
            __w.Write(Me.CheckBoxGameServerPrivate.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        rbt = $get('")
            __w.Write(Me.RadioButtonGameServerDefaultValues.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        if(GameServerPrivatePasswordTextBox){" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GameServerPrivatePasswordTe" & _
                "xtBox.disabled = !cbx.checked;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
                "  function voiceServerAutomaticPort()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        cbx = $get('")
            __w.Write(Me.CheckBoxVoiceServerAutomaticPort.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        tbx = $find('")
            __w.Write(Me.NumericTextBoxVoiceServerPort.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        if(cbx.checked)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            tbx.disable();" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        else" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & _
                "tbx.enable();" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    fun" & _
                "ction voiceServerPrivateSlots()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        cbx = $get('")
            __w.Write(Me.CheckBoxVoiceServerPrivate.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        rbt = $get('")
            __w.Write(Me.RadioButtonVoiceServerDefaultValues.ClientID)
            __w.Write("');" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        if(VoiceServerPrivatePasswordTextBox)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            Voic" & _
                "eServerPrivatePasswordTextBox.disabled = !cbx.checked;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    f" & _
                "unction creationTime(enable)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        var sender = $find(""")
            __w.Write(Me.DateTimeCreationTime.DateTimePicker.ClientID)
            __w.Write(""");" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        if(enable)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            enableDateTime(se" & _
                "nder, Sys.EventArgs.Empty);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        else" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            disableDateTime(sender, Sys.EventArgs.Emp" & _
                "ty);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    function dele" & _
                "tionTime(enable)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        var sender = $find(""")
            __w.Write(Me.DateTimeDeletionTime.DateTimePicker.ClientID)
            __w.Write(""");" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        if(enable)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            enableDateTime(se" & _
                "nder, Sys.EventArgs.Empty);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        else" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            disableDateTime(sender, Sys.EventArgs.Emp" & _
                "ty);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    }" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.interface_gamehosting_usercontrols_creategamevoiceserver_ascx)

            Dim __parser As Global.System.Web.UI.IParserAccessor
            Dim __control192 As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim __control193 As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __control194 As Global.Telerik.Web.UI.RadScriptBlock

            __control192 = Me.__BuildControlRadAjaxManagerProxy1()
            __parser = __ctrl
            __parser.AddParsedSubObject(__control192)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            __control193 = Me.__BuildControlPanelContainer()
            __parser.AddParsedSubObject(__control193)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            __control194 = Me.__BuildControlRadScriptBlock()
            __parser.AddParsedSubObject(__control194)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
