Option Strict On
Option Explicit On


Imports Web.GameHosting
Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFastDownloadSyncOnCreate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFastDownloadSyncOnCreate = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFastDownloadSyncOnCreate"
        ctrl.Text = "Sync when service is created"
        ctrl.ToolTip = "Syncronize the fast downloads when the service is created. Depending on the game, this might only be needed if your default game files include custom maps."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFastDownloadAutoSync() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFastDownloadAutoSync = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFastDownloadAutoSync"
        ctrl.Text = "Sync automatically"
        ctrl.ToolTip = "Sync the fast downloads automatically when files are uploaded, renamed or deleted using the file manager or FTP."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxFastDownloadCompressFiles() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxFastDownloadCompressFiles = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxFastDownloadCompressFiles"
        ctrl.Text = "Compress files"
        ctrl.ToolTip = "Compress files automatically before sync."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        checkBox = __BuildControlCheckBoxFastDownloadCompressFiles()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cellName As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control44()
        __ctrl.Add(cellName)
        Dim cellValue As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control45()
        __ctrl.Add(cellValue)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRFastDownloadCompressFiles() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRFastDownloadCompressFiles = ctrl
        ctrl.ID = "TRFastDownloadCompressFiles"
        __BuildControl__control43(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFastDownloadCompressFormat() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelFastDownloadCompressFormat = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFastDownloadCompressFormat"
        ctrl.EnableViewState = False
        ctrl.Text = "Compression Extension:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelFastDownloadCompressFormat()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListFastDownloadCompressFormat() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListFastDownloadCompressFormat = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListFastDownloadCompressFormat"
        ctrl.ToolTip = "Select the compression format. The compressed file will have the selected extension."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDownList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        dropDownList = __BuildControlDropDownListFastDownloadCompressFormat()
        parser.AddParsedSubObject(dropDownList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cellName As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control47()
        __ctrl.Add(cellName)
        Dim cellValue As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control48()
        __ctrl.Add(cellValue)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRFastDownloadCompressFormat() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRFastDownloadCompressFormat = ctrl
        ctrl.ID = "TRFastDownloadCompressFormat"
        __BuildControl__control46(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFastDownloadDiskSpace() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelFastDownloadDiskSpace = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFastDownloadDiskSpace"
        ctrl.EnableViewState = False
        ctrl.Text = "Disk Space:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxFastDownloadDiskSpace() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxFastDownloadDiskSpace = ctrl
        ctrl.SkinID = "NumericTextBoxMaxInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxFastDownloadDiskSpace"
        ctrl.ToolTip = "The maximum disk space allowed for fast downloads in <b>MB</b>. Set to 0 for unlimited disk space."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelFastDownload() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelFastDownload = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelFastDownload"
        Dim checkBoxEnable, checkBoxSyncOnCreate, checkBoxAutoSync As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim rowCompressFiles, rowCompressFormat As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim labelDiskSpace As Global.TCAdmin.SDK.Web.UI.Label
        Dim numericDiskSpace As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim labelRoot As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxRoot As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelUrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxUrl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelFiles As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxFiles As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelExcludeFiles As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxExcludeFiles As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7663, 463, True))
        checkBoxEnable = __BuildControlCheckBoxEnableFastDownload()
        parser.AddParsedSubObject(checkBoxEnable)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        labelRoot = __BuildControlLabelFastDownloadRoot()
        parser.AddParsedSubObject(labelRoot)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        textBoxRoot = __BuildControlTextBoxFastDownloadRoot()
        parser.AddParsedSubObject(textBoxRoot)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        labelUrl = __BuildControlLabelFastDownloadUrl()
        parser.AddParsedSubObject(labelUrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        textBoxUrl = __BuildControlTextBoxFastDownloadUrl()
        parser.AddParsedSubObject(textBoxUrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        labelFiles = __BuildControlLabelFastDownloadFiles()
        parser.AddParsedSubObject(labelFiles)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        textBoxFiles = __BuildControlTextBoxFastDownloadFiles()
        parser.AddParsedSubObject(textBoxFiles)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        labelExcludeFiles = __BuildControlLabelFastDownloadExcludeFiles()
        parser.AddParsedSubObject(labelExcludeFiles)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        textBoxExcludeFiles = __BuildControlTextBoxFastDownloadExcludeFiles()
        parser.AddParsedSubObject(textBoxExcludeFiles)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8126, 270, True))
        checkBoxSyncOnCreate = __BuildControlCheckBoxFastDownloadSyncOnCreate()
        parser.AddParsedSubObject(checkBoxSyncOnCreate)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8396, 270, True))
        checkBoxAutoSync = __BuildControlCheckBoxFastDownloadAutoSync()
        parser.AddParsedSubObject(checkBoxAutoSync)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
        rowCompressFiles = __BuildControlTRFastDownloadCompressFiles()
        parser.AddParsedSubObject(rowCompressFiles)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        rowCompressFormat = __BuildControlTRFastDownloadCompressFormat()
        parser.AddParsedSubObject(rowCompressFormat)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        labelDiskSpace = __BuildControlLabelFastDownloadDiskSpace()
        parser.AddParsedSubObject(labelDiskSpace)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        numericDiskSpace = __BuildControlNumericTextBoxFastDownloadDiskSpace()
        parser.AddParsedSubObject(numericDiskSpace)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewFastDownload() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        PageViewFastDownload = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewFastDownload"
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        panel = __BuildControlPanelFastDownload()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFilesAndDirectoriesTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelFilesAndDirectoriesTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFilesAndDirectoriesTemplate"
        ctrl.EnableViewState = False
        ctrl.Text = "Files & Directories:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListFileAndDirectoriesTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListFileAndDirectoriesTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListFileAndDirectoriesTemplate"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGamePortsTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGamePortsTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGamePortsTemplate"
        ctrl.EnableViewState = False
        ctrl.Text = "IP & Ports:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelGamePortsTemplate()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListGamePortsTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListGamePortsTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGamePortsTemplate"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDownList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        dropDownList = __BuildControlDropDownListGamePortsTemplate()
        parser.AddParsedSubObject(dropDownList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cellName As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control50()
        __ctrl.Add(cellName)
        Dim cellValue As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control51()
        __ctrl.Add(cellValue)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRGamePortsTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRGamePortsTemplate = ctrl
        ctrl.ID = "TRGamePortsTemplate"
        __BuildControl__control49(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGeneralSettingsTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGeneralSettingsTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGeneralSettingsTemplate"
        ctrl.EnableViewState = False
        ctrl.Text = "General Settings:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListGeneralSettingsTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListGeneralSettingsTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGeneralSettingsTemplate"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCommandLinesTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCommandLinesTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCommandLinesTemplate"
        ctrl.EnableViewState = False
        ctrl.Text = "Commandlines:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelCommandLinesTemplate()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListCommandLinesTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListCommandLinesTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListCommandLinesTemplate"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDownList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        dropDownList = __BuildControlDropDownListCommandLinesTemplate()
        parser.AddParsedSubObject(dropDownList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cellName As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control53()
        __ctrl.Add(cellName)
        Dim cellValue As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control54()
        __ctrl.Add(cellValue)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRGameCommandLineTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRGameCommandLineTemplate = ctrl
        ctrl.ID = "TRGameCommandLineTemplate"
        __BuildControl__control52(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSteamTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSteamTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSteamTemplate"
        ctrl.EnableViewState = False
        ctrl.Text = "Steam Settings:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSteamTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListSteamTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListSteamTemplate"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPunkbusterTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPunkbusterTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPunkbusterTemplate"
        ctrl.EnableViewState = False
        ctrl.Text = "Punkbuster Settings:"
        Return ctrl
    End Function

End Class
End Namespace
