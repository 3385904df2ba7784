Imports Web.GameHosting
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListCustomVariablesConfigFilesTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control73(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control74()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control75()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRCustomVariablesConfigFilesTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRCustomVariablesConfigFilesTemplate = newRow
            newRow.ID = "TRCustomVariablesConfigFilesTemplate"
            __BuildControl__control73(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelScriptsTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelScriptsTemplate = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelScriptsTemplate"
            newLabel.EnableViewState = False
            newLabel.Text = "Scripts:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelScriptsTemplate()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListScriptsTemplate() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListScriptsTemplate = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListScriptsTemplate"
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListScriptsTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control77()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control78()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRScriptsTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRScriptsTemplate = newRow
            newRow.ID = "TRScriptsTemplate"
            __BuildControl__control76(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelModsTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelModsTemplate = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelModsTemplate"
            newLabel.EnableViewState = False
            newLabel.Text = "Mods:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelModsTemplate()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListModsTemplate() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListModsTemplate = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListModsTemplate"
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListModsTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control79(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control80()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control81()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRModsTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRModsTemplate = newRow
            newRow.ID = "TRModsTemplate"
            __BuildControl__control79(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMapPacksTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelMapPacksTemplate = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelMapPacksTemplate"
            newLabel.EnableViewState = False
            newLabel.Text = "Map Packs:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelMapPacksTemplate()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListMapPacksTemplate() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListMapPacksTemplate = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListMapPacksTemplate"
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListMapPacksTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control82(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control83()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control84()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRMapPacksTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRMapPacksTemplate = newRow
            newRow.ID = "TRMapPacksTemplate"
            __BuildControl__control82(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelUpdatesTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelUpdatesTemplate = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelUpdatesTemplate"
            newLabel.EnableViewState = False
            newLabel.Text = "Updates:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelUpdatesTemplate()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListUpdatesTemplate() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListUpdatesTemplate = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListUpdatesTemplate"
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListUpdatesTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control85(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control86()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control87()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRUpdatesTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRUpdatesTemplate = newRow
            newRow.ID = "TRUpdatesTemplate"
            __BuildControl__control85(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelKeysTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelKeysTemplate = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelKeysTemplate"
            newLabel.EnableViewState = False
            newLabel.Text = "Keys:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelKeysTemplate()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListKeysTemplate() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListKeysTemplate = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListKeysTemplate"
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListKeysTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control88(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control89()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control90()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRKeysTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRKeysTemplate = newRow
            newRow.ID = "TRKeysTemplate"
            __BuildControl__control88(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMailTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelMailTemplate = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelMailTemplate"
            newLabel.EnableViewState = False
            newLabel.Text = "Mail Templates:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelMailTemplate()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListMailTemplate() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListMailTemplate = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListMailTemplate"
            newDropDown.AutoPostBack = True
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListMailTemplate()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control91(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control92()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control93()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRMailTemplate() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRMailTemplate = newRow
            newRow.ID = "TRMailTemplate"
            __BuildControl__control91(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBukGet() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelBukGet = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelBukGet"
            newLabel.EnableViewState = False
            newLabel.Text = "BukGet:"
            Return newLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim newLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newLabel = __BuildControlLabelBukGet()
            parser.AddParsedSubObject(newLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListBukGet() As TCAdmin.SDK.Web.UI.DropDownList
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListBukGet = newDropDown
            newDropDown.SkinID = "DropDownList"
            newDropDown.ApplyStyleSheetSkin(Me.Page)
            newDropDown.ID = "DropDownListBukGet"
            Return newDropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As HtmlTableCell
            Dim newCell As HtmlTableCell = New HtmlTableCell("td")
            DirectCast(newCell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim newDropDown As TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = newCell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            newDropDown = __BuildControlDropDownListBukGet()
            parser.AddParsedSubObject(newDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return newCell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control94(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control95()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control96()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRBukGet() As HtmlTableRow
            Dim newRow As HtmlTableRow = New HtmlTableRow()
            TRBukGet = newRow
            newRow.ID = "TRBukGet"
            __BuildControl__control94(newRow.Cells)
            Return newRow
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameTrackerDotCom() As TCAdmin.SDK.Web.UI.Label
            Dim newLabel As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelGameTrackerDotCom = newLabel
            newLabel.SkinID = "Label"
            newLabel.ApplyStyleSheetSkin(Me.Page)
            newLabel.ID = "LabelGameTrackerDotCom"
            newLabel.EnableViewState = False
            newLabel.Text = "GameTracker.com:"
            Return newLabel
        End Function

    End Class
End Namespace
