Option Strict On
Option Explicit On


Namespace ASP

Partial Class interface_gamehosting_usercontrols_processrestartservices_ascx

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1Action() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Label1Action = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "Label1Action"
        label.Text = "Service Action:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Start"
        item.Value = "1"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Stop"
        item.Value = "2"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Restart"
        item.Value = "3"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim startItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control3()
        __ctrl.Add(startItem)
        Dim stopItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control4()
        __ctrl.Add(stopItem)
        Dim restartItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control5()
        __ctrl.Add(restartItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownList1Action() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownList1Action = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownList1Action"
        __BuildControl__control2(dropDown.Items)
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBox1OnlyIfEmpty() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBox1OnlyIfEmpty = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBox1OnlyIfEmpty"
        checkBox.Text = "Only if empty"
        checkBox.ToolTip = "Only apply the action if no players are connected"
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1Servers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Label1Servers = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "Label1Servers"
        label.Text = "Servers:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBox1Servers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim listBox As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBox1Servers = listBox
        listBox.SkinID = "ListBox"
        listBox.ApplyStyleSheetSkin(Me.Page)
        DirectCast(listBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        listBox.ID = "ListBox1Servers"
        listBox.DataTextField = "Name"
        listBox.DataValueField = "ServerId"
        listBox.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        listBox.Rows = 8
        listBox.ToolTip = "Select the servers where the action will be executed."
        Return listBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1Games() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Label1Games = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "Label1Games"
        label.Text = "Games:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBox1Games() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim listBox As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBox1Games = listBox
        listBox.SkinID = "ListBox"
        listBox.ApplyStyleSheetSkin(Me.Page)
        DirectCast(listBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        listBox.ID = "ListBox1Games"
        listBox.DataTextField = "NameWithOperatingSystem"
        listBox.DataValueField = "GameId"
        listBox.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        listBox.Rows = 8
        listBox.ToolTip = "Select the games to apply the action to."
        Return listBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxTaskPerServer() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxTaskPerServer = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxTaskPerServer"
        checkBox.Text = "Create one task per server"
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxTaskPerServer()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control7()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control8()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRTaskPerServer() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRTaskPerServer = row
        row.ID = "TRTaskPerServer"
        __BuildControl__control6(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processrestartservices_ascx)
        Dim actionLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim actionList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim onlyIfEmpty As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim serversLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim serversList As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim gamesLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim gamesList As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim taskPerServerRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        actionLabel = __BuildControlLabel1Action()
        parser.AddParsedSubObject(actionLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        actionList = __BuildControlDropDownList1Action()
        parser.AddParsedSubObject(actionList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName""></td>" & vbCrLf & "    <td class=""FieldValue"">"))
        onlyIfEmpty = __BuildControlCheckBox1OnlyIfEmpty()
        parser.AddParsedSubObject(onlyIfEmpty)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">"))
        serversLabel = __BuildControlLabel1Servers()
        parser.AddParsedSubObject(serversLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        serversList = __BuildControlListBox1Servers()
        parser.AddParsedSubObject(serversList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">"))
        gamesLabel = __BuildControlLabel1Games()
        parser.AddParsedSubObject(gamesLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        gamesList = __BuildControlListBox1Games()
        parser.AddParsedSubObject(gamesList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        taskPerServerRow = __BuildControlTRTaskPerServer()
        parser.AddParsedSubObject(taskPerServerRow)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
