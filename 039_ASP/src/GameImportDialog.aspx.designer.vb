Option Strict On
Option Explicit On

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_gameimportdialog_aspx
        Inherits Global.Web.GameHosting.GameImportDialog
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameImportDialog.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/Interface/GameHosting/GameImportDialog.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelImport"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RadioButtonImportV1"
            Me.__BuildControl__control4(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelImport"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RadioButtonImportV2"
            Me.__BuildControl__control7(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelImport"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control11()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RadioButtonNewGame"
            Me.__BuildControl__control10(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelImport"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control14()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RadioButtonUpdateGame"
            Me.__BuildControl__control13(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelImport"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control17()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "ButtonImport"
            Me.__BuildControl__control16(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim importV1Setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
            __ctrl.Add(importV1Setting)
            Dim importV2Setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
            __ctrl.Add(importV2Setting)
            Dim newGameSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control9()
            __ctrl.Add(newGameSetting)
            Dim updateGameSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control12()
            __ctrl.Add(updateGameSetting)
            Dim importButtonSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control15()
            __ctrl.Add(importButtonSetting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As Telerik.Web.UI.RadAjaxManagerProxy = New Telerik.Web.UI.RadAjaxManagerProxy()
            Me.RadAjaxManager1 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "RadAjaxManager1"
            Me.__BuildControl__control2(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelImportVersion() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelImportVersion = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelImportVersion"
            ctrl.EnableViewState = False
            ctrl.Text = "Version:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonImportV2() As TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As TCAdmin.SDK.Web.UI.RadioButton = New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonImportV2 = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadioButtonImportV2"
            ctrl.Text = "TCAdmin v2 Configuration"
            ctrl.GroupName = "SaveVersion"
            ctrl.Checked = True
            ctrl.AutoPostBack = True
            ctrl.ToolTip = "Import a TCAdmin v2 configuration."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonImportV1() As TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As TCAdmin.SDK.Web.UI.RadioButton = New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonImportV1 = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadioButtonImportV1"
            ctrl.Text = "TCAdmin v1 Configuration"
            ctrl.GroupName = "SaveVersion"
            ctrl.AutoPostBack = True
            ctrl.ToolTip = "Import a TCAdmin v1 configuration."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonNewGame() As TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As TCAdmin.SDK.Web.UI.RadioButton = New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonNewGame = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadioButtonNewGame"
            ctrl.Text = "Save as new game"
            ctrl.GroupName = "SaveType"
            ctrl.Checked = True
            ctrl.AutoPostBack = True
            ctrl.ToolTip = "A new game is created."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonUpdateGame() As TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As TCAdmin.SDK.Web.UI.RadioButton = New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonUpdateGame = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadioButtonUpdateGame"
            ctrl.Text = "Overwrite existing game"
            ctrl.GroupName = "SaveType"
            ctrl.AutoPostBack = True
            ctrl.ToolTip = "The game's selected features are deleted and the new features is imported."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameId() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelGameId = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelGameId"
            ctrl.EnableViewState = False
            ctrl.Text = "Update Game:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim gameIdLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameId()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(gameIdLabel)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListUpdateGame() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListUpdateGame = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DropDownListUpdateGame"
            ctrl.DataTextField = "NameWithOperatingSystem"
            ctrl.DataValueField = "GameId"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim updateGameList As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListUpdateGame()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(updateGameList)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control19()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control20()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRGameId() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRGameId = row
            row.ID = "TRGameId"
            row.Visible = False
            Me.__BuildControl__control18(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameConfiguration() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelGameConfiguration = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelGameConfiguration"
            ctrl.EnableViewState = False
            ctrl.Text = "File:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFileUploadGameConfiguration() As System.Web.UI.WebControls.FileUpload
            Dim ctrl As System.Web.UI.WebControls.FileUpload = New System.Web.UI.WebControls.FileUpload()
            Me.FileUploadGameConfiguration = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FileUploadGameConfiguration"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelImportFeatures() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelImportFeatures = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LabelImportFeatures"
            ctrl.EnableViewState = False
            ctrl.Text = "Features:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
            Dim importFeaturesLabel As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            importFeaturesLabel = Me.__BuildControlLabelImportFeatures()
            parser.AddParsedSubObject(importFeaturesLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderImportFeatures() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As TCAdmin.SDK.Web.UI.PlaceHolder = New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderImportFeatures = ctrl
            ctrl.ID = "PlaceHolderImportFeatures"
            ctrl.FlagColumns = 3
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim importFeaturesPlaceHolder As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            importFeaturesPlaceHolder = Me.__BuildControlPlaceHolderImportFeatures()
            parser.AddParsedSubObject(importFeaturesPlaceHolder)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control22()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control23()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRv2Features() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRv2Features = row
            row.ID = "TRv2Features"
            Me.__BuildControl__control21(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                    " & vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control25()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control26()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRv1Features() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRv1Features = row
            row.ID = "TRv1Features"
            row.Visible = False
            Me.__BuildControl__control24(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonImport() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As TCAdmin.SDK.Web.UI.Button = New TCAdmin.SDK.Web.UI.Button()
            Me.ButtonImport = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ButtonImport"
            ctrl.Text = "Import"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMessage1() As TCAdmin.SDK.Web.UI.Message
            Dim ctrl As TCAdmin.SDK.Web.UI.Message = New TCAdmin.SDK.Web.UI.Message()
            Me.Message1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Message1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelImport() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelImport = ctrl
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PanelImport"
            Dim versionLabel As TCAdmin.SDK.Web.UI.Label
            Dim v1FeaturesRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim importButton As TCAdmin.SDK.Web.UI.Button
            Dim messageControl As TCAdmin.SDK.Web.UI.Message
            Dim importV2Radio, importV1Radio, newGameRadio, updateGameRadio As TCAdmin.SDK.Web.UI.RadioButton
            Dim gameIdRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim configurationLabel As TCAdmin.SDK.Web.UI.Label
            Dim configurationUpload As System.Web.UI.WebControls.FileUpload
            Dim v2FeaturesRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(657, 279, True))
            versionLabel = Me.__BuildControlLabelImportVersion()
            parser.AddParsedSubObject(versionLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            importV2Radio = Me.__BuildControlRadioButtonImportV2()
            parser.AddParsedSubObject(importV2Radio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            importV1Radio = Me.__BuildControlRadioButtonImportV1()
            parser.AddParsedSubObject(importV1Radio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            newGameRadio = Me.__BuildControlRadioButtonNewGame()
            parser.AddParsedSubObject(newGameRadio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            updateGameRadio = Me.__BuildControlRadioButtonUpdateGame()
            parser.AddParsedSubObject(updateGameRadio)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
            gameIdRow = Me.__BuildControlTRGameId()
            parser.AddParsedSubObject(gameIdRow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            configurationLabel = Me.__BuildControlLabelGameConfiguration()
            parser.AddParsedSubObject(configurationLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            configurationUpload = Me.__BuildControlFileUploadGameConfiguration()
            parser.AddParsedSubObject(configurationUpload)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
            v2FeaturesRow = Me.__BuildControlTRv2Features()
            parser.AddParsedSubObject(v2FeaturesRow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            v1FeaturesRow = Me.__BuildControlTRv1Features()
            parser.AddParsedSubObject(v1FeaturesRow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"" align=""center"">"))
            importButton = Me.__BuildControlButtonImport()
            parser.AddParsedSubObject(importButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"" align=""center"">"))
            messageControl = Me.__BuildControlMessage1()
            parser.AddParsedSubObject(messageControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim ajaxManagerProxy As Telerik.Web.UI.RadAjaxManagerProxy
            Dim importPanel As TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ajaxManagerProxy = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManagerProxy)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            importPanel = Me.__BuildControlPanelImport()
            parser.AddParsedSubObject(importPanel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gameimportdialog_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
            __ctrl.PageId = 35
            __ctrl.IsDialog = True
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 425940107
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
