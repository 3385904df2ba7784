Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_subuserdetails_ascx
    Inherits Global.Web.GameHosting.SubUserDetails

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/SubUserDetails.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property [Profile]() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property


    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property [ApplicationInstance]() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelService() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelService = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelService"
        ctrl.EnableViewState = False
        ctrl.Text = "Service:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListService() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListService = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListService"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGamePermissions1() As interface_gamehosting_usercontrols_gamepermissions_ascx
        Dim ctrl As New interface_gamehosting_usercontrols_gamepermissions_ascx()
        GamePermissions1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "GamePermissions1"
        ctrl.SubUserMode = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim permissions As interface_gamehosting_usercontrols_gamepermissions_ascx
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        permissions = __BuildControlGamePermissions1()
        parser.AddParsedSubObject(permissions)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control3()
        __ctrl.Add(firstCell)
        Dim secondCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control4()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRGamePermissions() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRGamePermissions = row
        row.ID = "TRGamePermissions"
        row.Visible = True
        __BuildControl__control2(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPermission() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPermission = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPermission"
        ctrl.ToolTip = "Allow/deny access to the feature shown below."
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Feature"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        label = __BuildControlLabelPermission()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserAccess() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUserAccess = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelUserAccess"
        ctrl.ToolTip = "Allow/deny access to users."
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("User Access"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelUserAccess()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control11()
        __ctrl.Add(firstCell)
        Dim secondCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control12()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control10(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGeneralAccess() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGeneralAccess = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGeneralAccess"
        ctrl.Font.Bold = True
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Access to this service"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        label = __BuildControlLabelGeneralAccess()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxGeneralAccessUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxGeneralAccessUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxGeneralAccessUserAccess"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        checkBox = __BuildControlCheckBoxGeneralAccessUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control15()
        __ctrl.Add(firstCell)
        Dim secondCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control16()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "GeneralAccess")
        __BuildControl__control14(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStartStop() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelStartStop = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelStartStop"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Start/Stop"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        label = __BuildControlLabelStartStop()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxStartStopUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxStartStopUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxStartStopUserAccess"
        ctrl.Checked = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        checkBox = __BuildControlCheckBoxStartStopUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control19()
        __ctrl.Add(firstCell)
        Dim secondCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control20()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "StartStop")
        __BuildControl__control18(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTeamSpeakBrowser() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTeamSpeakBrowser = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTeamSpeakBrowser"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Teamspeak Browser"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        label = __BuildControlLabelTeamSpeakBrowser()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxTeamSpeakBrowserUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxTeamSpeakBrowserUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxTeamSpeakBrowserUserAccess"
        ctrl.Checked = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        checkBox = __BuildControlCheckBoxTeamSpeakBrowserUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control23()
        __ctrl.Add(firstCell)
        Dim secondCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control24()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "ServiceBrowser")
        __BuildControl__control22(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim headerRow As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control9()
        __ctrl.Add(headerRow)
        Dim generalAccessRow As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control13()
        __ctrl.Add(generalAccessRow)
        Dim startStopRow As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control17()
        __ctrl.Add(startStopRow)
        Dim browserRow As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control21()
        __ctrl.Add(browserRow)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsTable() As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim table As New Global.System.Web.UI.HtmlControls.HtmlTable()
        PermissionsTable = table
        CType(table, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Table TableBorder")
        table.CellSpacing = 1
        table.CellPadding = 0
        table.Border = 0
        table.ID = "PermissionsTable"
        __BuildControl__control8(table.Rows)
        Return table
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim table As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        table = __BuildControlPermissionsTable()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim firstCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control6()
        __ctrl.Add(firstCell)
        Dim secondCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control7()
        __ctrl.Add(secondCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRTeamSpeakPermissions() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRTeamSpeakPermissions = row
        row.ID = "TRTeamSpeakPermissions"
        row.Visible = False
        __BuildControl__control5(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim gameRow, teamSpeakRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        label = __BuildControlLabelService()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        dropDown = __BuildControlDropDownListService()
        parser.AddParsedSubObject(dropDown)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        gameRow = __BuildControlTRGamePermissions()
        parser.AddParsedSubObject(gameRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        teamSpeakRow = __BuildControlTRTeamSpeakPermissions()
        parser.AddParsedSubObject(teamSpeakRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_subuserdetails_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
