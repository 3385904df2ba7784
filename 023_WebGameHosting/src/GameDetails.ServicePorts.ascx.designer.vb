Option Strict On
Option Explicit On

Imports Web.GameHosting
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim child As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        child = __BuildControlDropDownListPriority()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control7()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control8()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRServicePriority() As HtmlTableRow
        Dim ctrl As HtmlTableRow = New HtmlTableRow()
        TRServicePriority = ctrl
        ctrl.ID = "TRServicePriority"
        __BuildControl__control6(ctrl.Cells)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelAffinity() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelAffinity = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelAffinity"
        ctrl.EnableViewState = False
        ctrl.Text = "Affinity:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim child As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        child = __BuildControlLabelAffinity()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAffinity() As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim ctrl As interface_base_usercontrols_objectselection_serviceaffinity_ascx = New interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        Affinity = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Affinity"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlTableCell
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim child As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        child = __BuildControlAffinity()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control10()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control11()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRServiceAffinity() As HtmlTableRow
        Dim ctrl As HtmlTableRow = New HtmlTableRow()
        TRServiceAffinity = ctrl
        ctrl.ID = "TRServiceAffinity"
        __BuildControl__control9(ctrl.Cells)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Slots:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxSlots"
        ctrl.ToolTip = "The number of slots allowed for this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonPublic() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonPublic = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonPublic"
        ctrl.Text = "Public"
        ctrl.Checked = True
        ctrl.GroupName = "Private"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonPrivate() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonPrivate = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonPrivate"
        ctrl.Text = "Private"
        ctrl.GroupName = "Private"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBranded() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxBranded = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxBranded"
        ctrl.Text = " Branded"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceIP() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceIP = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceIP"
        ctrl.EnableViewState = False
        ctrl.Text = "Server IP:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServerIps() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServerIps = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListServerIps"
        ctrl.DataTextField = "IpAddress"
        ctrl.DataValueField = "IpAddress"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceGamePort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceGamePort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceGamePort"
        ctrl.EnableViewState = False
        ctrl.Text = "Game Port:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceGamePort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceGamePort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceGamePort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The game port used by the service."
        __BuildControl__control12(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckGamePort() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckGamePort = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckGamePort"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceQueryPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceQueryPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceQueryPort"
        ctrl.EnableViewState = False
        ctrl.Text = "Query Port:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceQueryPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceQueryPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceQueryPort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The query port used by the service."
        __BuildControl__control13(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckQueryPort() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckQueryPort = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckQueryPort"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceRconPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceRconPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceRconPort"
        ctrl.EnableViewState = False
        ctrl.Text = "RCon Port:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceRConPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceRConPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceRConPort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The rcon port used by the service."
        __BuildControl__control14(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckRConPort() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckRConPort = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckRConPort"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCustomPort1() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceCustomPort1 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceCustomPort1"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 1:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceCustomPort1() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceCustomPort1 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceCustomPort1"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        __BuildControl__control15(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckCustomPort1() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckCustomPort1 = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckCustomPort1"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCustomPort2() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceCustomPort2 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceCustomPort2"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 2:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceCustomPort2() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceCustomPort2 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceCustomPort2"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        __BuildControl__control16(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckCustomPort2() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckCustomPort2 = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckCustomPort2"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCustomPort3() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceCustomPort3 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceCustomPort3"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 3:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceCustomPort3() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceCustomPort3 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceCustomPort3"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        __BuildControl__control17(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckCustomPort3() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckCustomPort3 = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckCustomPort3"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCustomPort4() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceCustomPort4 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceCustomPort4"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 4:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceCustomPort4() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceCustomPort4 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxServiceCustomPort4"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        __BuildControl__control18(ctrl.NumberFormat)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCheckCustomPort4() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCheckCustomPort4 = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCheckCustomPort4"
        ctrl.Text = "[ Check ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCustomPort5() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceCustomPort5 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceCustomPort5"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 5:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

End Class
End Namespace
