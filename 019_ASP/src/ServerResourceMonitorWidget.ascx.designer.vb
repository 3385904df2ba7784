Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_widgets_serverresourcemonitorwidget_ascx
    Inherits Global.Web.Base.ServerResourceMonitorWidget

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Widgets/ServerResourceMonitorWidget.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile Property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents Property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents As System.Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance Property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSettingsLegend() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSettingsLegend = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSettingsLegend"
        ctrl.EnableViewState = False
        ctrl.Text = "General"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServerId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServerId = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServerId"
        ctrl.EnableViewState = False
        ctrl.Text = "Server:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
        Servers1 = DirectCast(ctrl, Global.Web.Base.ServerSelection)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Servers1"
        DirectCast(ctrl, Global.Web.Base.ServerSelection).LoadOnDemand = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGroupBoxGeneralSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("fieldset")
        GroupBoxGeneralSettings = ctrl
        ctrl.ID = "GroupBoxGeneralSettings"
        Dim legendLabel, serverLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim servers As interface_base_usercontrols_objectselection_servers_ascx
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <legend>"))
        legendLabel = __BuildControlLabelSettingsLegend()
        parser.AddParsedSubObject(legendLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</legend>" & vbCrLf & "    <table cellspacing=""0"" cellpadding=""2"" border=""0"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td>"))
        serverLabel = __BuildControlLabelServerId()
        parser.AddParsedSubObject(serverLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td>" & vbCrLf & "                "))
        servers = __BuildControlServers1()
        parser.AddParsedSubObject(servers)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCpuLegend() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCpuLegend = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCpuLegend"
        ctrl.EnableViewState = False
        ctrl.Text = "Processors"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTableCpu() As System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        TableCpu = ctrl
        ctrl.CellSpacing = 0
        ctrl.CellPadding = 2
        ctrl.Border = 0
        ctrl.ID = "TableCpu"
        ctrl.Width = "100%"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCpuEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxCpuEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCpuEnabled"
        DirectCast(ctrl, System.Web.UI.WebControls.CheckBox).Text = "Enabled"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxCpuEnabled()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control5()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control6()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control4(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCpuOnlyTotal() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxCpuOnlyTotal = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCpuOnlyTotal"
        DirectCast(ctrl, System.Web.UI.WebControls.CheckBox).Text = "Only show total"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxCpuOnlyTotal()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control9()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control10()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control8(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCpuInterval() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCpuInterval = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCpuInterval"
        ctrl.EnableViewState = False
        ctrl.Text = "Refresh Interval:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCpuInterval()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCpuInterval() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxCpuInterval = ctrl
        DirectCast(ctrl, Global.Telerik.Web.UI.RadInputControl).SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCpuInterval"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCpuIntervalSeconds() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCpuIntervalSeconds = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCpuIntervalSeconds"
        ctrl.EnableViewState = False
        ctrl.Text = "seconds"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NoWrap")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        textBox = __BuildControlNumericTextBoxCpuInterval()
        parser.AddParsedSubObject(textBox)
        label = __BuildControlLabelCpuIntervalSeconds()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control13()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control14()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control12(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim firstRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control3()
        __ctrl.Add(firstRow)
        Dim secondRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control7()
        __ctrl.Add(secondRow)
        Dim thirdRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control11()
        __ctrl.Add(thirdRow)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTableCpuSettings() As System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        TableCpuSettings = ctrl
        ctrl.CellSpacing = 0
        ctrl.CellPadding = 2
        ctrl.Border = 0
        ctrl.ID = "TableCpuSettings"
        __BuildControl__control2(ctrl.Rows)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGroupBoxCpu() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("fieldset")
        GroupBoxCpu = ctrl
        ctrl.ID = "GroupBoxCpu"
        Dim legendLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim table, settingsTable As System.Web.UI.HtmlControls.HtmlTable
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <legend>"))
        legendLabel = __BuildControlLabelCpuLegend()
        parser.AddParsedSubObject(legendLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</legend>" & vbCrLf & "    "))
        table = __BuildControlTableCpu()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        settingsTable = __BuildControlTableCpuSettings()
        parser.AddParsedSubObject(settingsTable)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMemoryLabel() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMemoryLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMemoryLabel"
        ctrl.EnableViewState = False
        ctrl.Text = "Memory"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTableMemory() As System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        TableMemory = ctrl
        ctrl.CellSpacing = 0
        ctrl.CellPadding = 2
        ctrl.Border = 0
        ctrl.ID = "TableMemory"
        ctrl.Width = "100%"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxMemoryEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxMemoryEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxMemoryEnabled"
        DirectCast(ctrl, System.Web.UI.WebControls.CheckBox).Text = "Enabled"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxMemoryEnabled()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control18()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control19()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control17(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMemoryInterval() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMemoryInterval = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMemoryInterval"
        ctrl.EnableViewState = False
        ctrl.Text = "Refresh Interval:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelMemoryInterval()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMemoryInterval() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxMemoryInterval = ctrl
        DirectCast(ctrl, Global.Telerik.Web.UI.RadInputControl).SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMemoryInterval"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMemoryIntervalSeconds() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMemoryIntervalSeconds = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMemoryIntervalSeconds"
        ctrl.EnableViewState = False
        ctrl.Text = "seconds"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NoWrap")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        textBox = __BuildControlNumericTextBoxMemoryInterval()
        parser.AddParsedSubObject(textBox)
        label = __BuildControlLabelMemoryIntervalSeconds()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control22()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control23()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control21(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim firstRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control16()
        __ctrl.Add(firstRow)
        Dim secondRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control20()
        __ctrl.Add(secondRow)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTableMemorySettings() As System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        TableMemorySettings = ctrl
        ctrl.CellSpacing = 0
        ctrl.CellPadding = 2
        ctrl.Border = 0
        ctrl.ID = "TableMemorySettings"
        __BuildControl__control15(ctrl.Rows)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGroupBoxMemory() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("fieldset")
        GroupBoxMemory = ctrl
        ctrl.ID = "GroupBoxMemory"
        Dim legendLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim table, settingsTable As System.Web.UI.HtmlControls.HtmlTable
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <legend>"))
        legendLabel = __BuildControlLabelMemoryLabel()
        parser.AddParsedSubObject(legendLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</legend>" & vbCrLf & "    "))
        table = __BuildControlTableMemory()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        settingsTable = __BuildControlTableMemorySettings()
        parser.AddParsedSubObject(settingsTable)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDrives() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDrives = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDrives"
        ctrl.EnableViewState = False
        ctrl.Text = "Drives"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTableDrives() As System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        TableDrives = ctrl
        ctrl.CellSpacing = 0
        ctrl.CellPadding = 2
        ctrl.Border = 0
        ctrl.ID = "TableDrives"
        ctrl.Width = "100%"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDrivesEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxDrivesEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxDrivesEnabled"
        DirectCast(ctrl, System.Web.UI.WebControls.CheckBox).Text = "Enabled"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxDrivesEnabled()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control27()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control28()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control26(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDrivesInterval() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDrivesInterval = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDrivesInterval"
        ctrl.EnableViewState = False
        ctrl.Text = "Refresh Interval:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelDrivesInterval()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxDrivesInterval() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxDrivesInterval = ctrl
        DirectCast(ctrl, Global.Telerik.Web.UI.RadInputControl).SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxDrivesInterval"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDrivesIntervalSeconds() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDrivesIntervalSeconds = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDrivesIntervalSeconds"
        ctrl.EnableViewState = False
        ctrl.Text = "seconds"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NoWrap")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        textBox = __BuildControlNumericTextBoxDrivesInterval()
        parser.AddParsedSubObject(textBox)
        label = __BuildControlLabelDrivesIntervalSeconds()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control31()
        __ctrl.Add(firstCell)
        Dim secondCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control32()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control30(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim firstRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control25()
        __ctrl.Add(firstRow)
        Dim secondRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control29()
        __ctrl.Add(secondRow)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTableDrivesSettings() As System.Web.UI.HtmlControls.HtmlTable
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTable()
        TableDrivesSettings = ctrl
        ctrl.CellSpacing = 0
        ctrl.CellPadding = 2
        ctrl.Border = 0
        ctrl.ID = "TableDrivesSettings"
        __BuildControl__control24(ctrl.Rows)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGroupBoxDrives() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("fieldset")
        GroupBoxDrives = ctrl
        ctrl.ID = "GroupBoxDrives"
        Dim legendLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim table, settingsTable As System.Web.UI.HtmlControls.HtmlTable
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <legend>"))
        legendLabel = __BuildControlLabelDrives()
        parser.AddParsedSubObject(legendLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</legend>" & vbCrLf & "    "))
        table = __BuildControlTableDrives()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        settingsTable = __BuildControlTableDrivesSettings()
        parser.AddParsedSubObject(settingsTable)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonSave() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonSave = ctrl
        DirectCast(ctrl, System.Web.UI.WebControls.WebControl).SkinID = "SaveButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonSave"
        ctrl.EnableViewState = False
        DirectCast(ctrl, System.Web.UI.WebControls.Button).Text = "Save"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelSave() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelSave = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelSave"
        DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom:5px;")
        Dim button As Global.TCAdmin.SDK.Web.UI.Button
        Dim parser As System.Web.UI.IParserAccessor
        Dim width As New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        DirectCast(ctrl, System.Web.UI.WebControls.WebControl).Width = width
        DirectCast(ctrl, System.Web.UI.WebControls.Panel).HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        parser = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        button = __BuildControlButtonSave()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlXmlHttpPanel1() As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.XmlHttpPanel()
        XmlHttpPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "XmlHttpPanel1"
        DirectCast(ctrl, Global.Telerik.Web.UI.RadXmlHttpPanel).EnableClientScriptEvaluation = True
        DirectCast(ctrl, Global.Telerik.Web.UI.RadXmlHttpPanel).OnClientResponseEnded = "TCAdmin.LayoutManager.hidePageLoadingCover"
        Dim generalBox, cpuBox, memoryBox, drivesBox As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim savePanel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        generalBox = __BuildControlGroupBoxGeneralSettings()
        parser.AddParsedSubObject(generalBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        cpuBox = __BuildControlGroupBoxCpu()
        parser.AddParsedSubObject(cpuBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        memoryBox = __BuildControlGroupBoxMemory()
        parser.AddParsedSubObject(memoryBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbLf & "    "))
        drivesBox = __BuildControlGroupBoxDrives()
        parser.AddParsedSubObject(drivesBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        savePanel = __BuildControlPanelSave()
        parser.AddParsedSubObject(savePanel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_widgets_serverresourcemonitorwidget_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div style=""height:4px""></div>" & vbCrLf))
        panel = __BuildControlXmlHttpPanel1()
        parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
