Option Strict On
Option Explicit On


Imports Web.GameHosting
Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListPunkbusterTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListPunkbusterTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListPunkbusterTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFileManager() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFileManager = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFileManager"
            ctrl.EnableViewState = False
            ctrl.Text = "File Manager:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListFileManagerTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListFileManagerTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListFileManagerTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTextConsole() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTextConsole = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTextConsole"
            ctrl.EnableViewState = False
            ctrl.Text = "Text Console:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelTextConsole()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListTextConsoleTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListTextConsoleTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListTextConsoleTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListTextConsoleTemplate()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control55(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control56()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control57()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRTextConsoleTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRTextConsoleTemplate = row
            row.ID = "TRTextConsoleTemplate"
            __BuildControl__control55(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelWebConsole() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelWebConsole = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelWebConsole"
            ctrl.EnableViewState = False
            ctrl.Text = "Web Console:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelWebConsole()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListWebConsoleTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListWebConsoleTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListWebConsoleTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListWebConsoleTemplate()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control58(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control59()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control60()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRWebConsoleTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRWebConsoleTemplate = row
            row.ID = "TRWebConsoleTemplate"
            __BuildControl__control58(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFeaturePermissionsTemplate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFeaturePermissionsTemplate = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFeaturePermissionsTemplate"
            ctrl.EnableViewState = False
            ctrl.Text = "Feature Permissions:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListFeaturePermissionsTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListFeaturePermissionsTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListFeaturePermissionsTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelIdentityTemplate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelIdentityTemplate = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelIdentityTemplate"
            ctrl.EnableViewState = False
            ctrl.Text = "Run As:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelIdentityTemplate()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListIdentityTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListIdentityTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListIdentityTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListIdentityTemplate()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control61(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control62()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control63()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRIdentityTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRIdentityTemplate = row
            row.ID = "TRIdentityTemplate"
            __BuildControl__control61(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFastDownloadTemplate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFastDownloadTemplate = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFastDownloadTemplate"
            ctrl.EnableViewState = False
            ctrl.Text = "Fast Download:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelFastDownloadTemplate()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListFastDownloadTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListFastDownloadTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListFastDownloadTemplate"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListFastDownloadTemplate()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control65()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control66()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRFastDownloadTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRFastDownloadTemplate = row
            row.ID = "TRFastDownloadTemplate"
            __BuildControl__control64(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelFileSystemPermissionsTemplate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelFileSystemPermissionsTemplate = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFileSystemPermissionsTemplate"
            ctrl.EnableViewState = False
            ctrl.Text = "File System Permissions:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control68() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelFileSystemPermissionsTemplate()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListFileSystemPermissionsTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListFileSystemPermissionsTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListFileSystemPermissionsTemplate"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListFileSystemPermissionsTemplate()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control67(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control68()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control69()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRFileSystemPermissionsTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRFileSystemPermissionsTemplate = row
            row.ID = "TRFileSystemPermissionsTemplate"
            __BuildControl__control67(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelQueryMonitoring() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelQueryMonitoring = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelQueryMonitoring"
            ctrl.EnableViewState = False
            ctrl.Text = "Query Monitoring:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelQueryMonitoring()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListQueryMonitoring() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListQueryMonitoring = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListQueryMonitoring"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListQueryMonitoring()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control70(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control71()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control72()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRQueryMonitoring() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRQueryMonitoring = row
            row.ID = "TRQueryMonitoring"
            __BuildControl__control70(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomVariablesConfigFilesTemplate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomVariablesConfigFilesTemplate = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomVariablesConfigFilesTemplate"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Variables and Config Files:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
            label = __BuildControlLabelCustomVariablesConfigFilesTemplate()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListCustomVariablesConfigFilesTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListCustomVariablesConfigFilesTemplate = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListCustomVariablesConfigFilesTemplate"
            Return ctrl
        End Function
    End Class
End Namespace
