Option Strict On
Option Explicit On

Imports Web.GameHosting
Imports System.Web.UI

Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    '''<summary>
    '''PlaceHolderExternalDownload control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderExternalDownload() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Me.PlaceHolderExternalDownload = ctrl
        ctrl.ID = "PlaceHolderExternalDownload"
        ctrl.Visible = False
        Dim LabelExternalDownloadUrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim TextBoxExternalDownloadScript1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim LabelExternalDownloadLicense1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim TextBoxExternalDownloadLicense1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim TextBoxExternalDownloadUrl1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim LabelExternalDownloadSaveName1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim TextBoxExternalDownloadSaveName1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim LabelExternalDownloadExtractOption1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim DropDownListExternalDownloadExtractOption1 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim LabelExternalDownloadScriptEngine1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim DropDownListExternalDownloadScriptEngine1 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim LabelExternalDownloadScript1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelExternalDownloadUrl1 = Me.__BuildControlLabelExternalDownloadUrl
        __parser.AddParsedSubObject(LabelExternalDownloadUrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        TextBoxExternalDownloadUrl1 = Me.__BuildControlTextBoxExternalDownloadUrl
        __parser.AddParsedSubObject(TextBoxExternalDownloadUrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>                 " & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelExternalDownloadSaveName1 = Me.__BuildControlLabelExternalDownloadSaveName
        __parser.AddParsedSubObject(LabelExternalDownloadSaveName1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        TextBoxExternalDownloadSaveName1 = Me.__BuildControlTextBoxExternalDownloadSaveName
        __parser.AddParsedSubObject(TextBoxExternalDownloadSaveName1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelExternalDownloadExtractOption1 = Me.__BuildControlLabelExternalDownloadExtractOption
        __parser.AddParsedSubObject(LabelExternalDownloadExtractOption1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        DropDownListExternalDownloadExtractOption1 = Me.__BuildControlDropDownListExternalDownloadExtractOption
        __parser.AddParsedSubObject(DropDownListExternalDownloadExtractOption1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelExternalDownloadScriptEngine1 = Me.__BuildControlLabelExternalDownloadScriptEngine
        __parser.AddParsedSubObject(LabelExternalDownloadScriptEngine1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        DropDownListExternalDownloadScriptEngine1 = Me.__BuildControlDropDownListExternalDownloadScriptEngine
        __parser.AddParsedSubObject(DropDownListExternalDownloadScriptEngine1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
        LabelExternalDownloadScript1 = Me.__BuildControlLabelExternalDownloadScript
        __parser.AddParsedSubObject(LabelExternalDownloadScript1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue Top"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper"">" & vbCrLf & "                                "))
        TextBoxExternalDownloadScript1 = Me.__BuildControlTextBoxExternalDownloadScript
        __parser.AddParsedSubObject(TextBoxExternalDownloadScript1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
        LabelExternalDownloadLicense1 = Me.__BuildControlLabelExternalDownloadLicense
        __parser.AddParsedSubObject(LabelExternalDownloadLicense1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue Top"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper"">" & vbCrLf & "                                "))
        TextBoxExternalDownloadLicense1 = Me.__BuildControlTextBoxExternalDownloadLicense
        __parser.AddParsedSubObject(TextBoxExternalDownloadLicense1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        Return ctrl
    End Function

    '''<summary>
    '''PanelFilesAndDirectories control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelFilesAndDirectories() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        ctrl = New Global.TCAdmin.SDK.Web.UI.Panel
        Me.PanelFilesAndDirectories = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelFilesAndDirectories"
        Dim TRRelativeExecutable1 As System.Web.UI.HtmlControls.HtmlTableRow
        Dim PlaceHolderFileIntegrityOptions1 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim CheckBoxEnableExternalDownload1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim PlaceHolderExternalDownload1 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim TRRelativeWorkingDir1 As System.Web.UI.HtmlControls.HtmlTableRow
        Dim LabelRelativeSubAdminFiles1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim TextBoxRelativeSubAdminFiles1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim LabelRelativeResellerFiles1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim TextBoxRelativeResellerFiles1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim LabelRelativeUserFiles1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim TextBoxRelativeUserFiles1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim TRFilesFolderName1 As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2518, 261, True))
        TRRelativeExecutable1 = Me.__BuildControlTRRelativeExecutable
        __parser.AddParsedSubObject(TRRelativeExecutable1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        TRRelativeWorkingDir1 = Me.__BuildControlTRRelativeWorkingDir
        __parser.AddParsedSubObject(TRRelativeWorkingDir1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelRelativeSubAdminFiles1 = Me.__BuildControlLabelRelativeSubAdminFiles
        __parser.AddParsedSubObject(LabelRelativeSubAdminFiles1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        TextBoxRelativeSubAdminFiles1 = Me.__BuildControlTextBoxRelativeSubAdminFiles
        __parser.AddParsedSubObject(TextBoxRelativeSubAdminFiles1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelRelativeResellerFiles1 = Me.__BuildControlLabelRelativeResellerFiles
        __parser.AddParsedSubObject(LabelRelativeResellerFiles1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        TextBoxRelativeResellerFiles1 = Me.__BuildControlTextBoxRelativeResellerFiles
        __parser.AddParsedSubObject(TextBoxRelativeResellerFiles1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        LabelRelativeUserFiles1 = Me.__BuildControlLabelRelativeUserFiles
        __parser.AddParsedSubObject(LabelRelativeUserFiles1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        TextBoxRelativeUserFiles1 = Me.__BuildControlTextBoxRelativeUserFiles
        __parser.AddParsedSubObject(TextBoxRelativeUserFiles1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        TRFilesFolderName1 = Me.__BuildControlTRFilesFolderName
        __parser.AddParsedSubObject(TRFilesFolderName1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        PlaceHolderFileIntegrityOptions1 = Me.__BuildControlPlaceHolderFileIntegrityOptions
        __parser.AddParsedSubObject(PlaceHolderFileIntegrityOptions1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        CheckBoxEnableExternalDownload1 = Me.__BuildControlCheckBoxEnableExternalDownload
        __parser.AddParsedSubObject(CheckBoxEnableExternalDownload1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2779, 261, True))
        PlaceHolderExternalDownload1 = Me.__BuildControlPlaceHolderExternalDownload
        __parser.AddParsedSubObject(PlaceHolderExternalDownload1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    '''<summary>
    '''PageViewFilesAndDirectories control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewFilesAndDirectories() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.PageViewFilesAndDirectories = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewFilesAndDirectories"
        Dim PanelFilesAndDirectories1 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        PanelFilesAndDirectories1 = Me.__BuildControlPanelFilesAndDirectories
        __parser.AddParsedSubObject(PanelFilesAndDirectories1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "            "))
        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxOnlyUsePrimaryIP control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxOnlyUsePrimaryIP() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxOnlyUsePrimaryIP = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxOnlyUsePrimaryIP"
        ctrl.Text = "Only use the server's primary IP"
        ctrl.ToolTip = "Enable if the game server should only use the server's primary IP. Some game servers only work correctly with the primary IP."
        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxOnlyUseDefaultPorts control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxOnlyUseDefaultPorts() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxOnlyUseDefaultPorts = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxOnlyUseDefaultPorts"
        ctrl.Text = "Only use the default ports"
        ctrl.ToolTip = "Enable if the game server should only use the default ports. Some game servers have no way of changing the default ports."
        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxSupportsIpv6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSupportsIpv6() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxSupportsIpv6 = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxSupportsIpv6"
        ctrl.Text = "Supports IPv6"
        ctrl.ToolTip = "Enable if the game supports IPv6 and you want it to use IPv6 if available."
        Return ctrl
    End Function

    '''<summary>
    '''LabelUniquePorts control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUniquePorts() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelUniquePorts = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelUniquePorts"
        ctrl.EnableViewState = False
        ctrl.Text = "Unique Ports:"
        Return ctrl
    End Function

    '''<summary>
    '''DropDownListUniquePorts control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListUniquePorts() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListUniquePorts = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListUniquePorts"
        ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
        ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.UniquePorts"
        ctrl.ToolTip = "Specify how the ports are assigned.<p><b>Server IP:</b> This is the default setting. The ports are unique for each server IP.</p><p><b>Datacenter:</b> The ports" & _
            " assigned are unique for the datacenter. Useful if you have more than one server b" & _
            "ehind the same hardware firewall.</p><p><b>Global:</b> The assigned ports are uni" & _
            "que across all servers in every datacenter.</p>"
        Return ctrl
    End Function

    '''<summary>
    '''LabelGamePort control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGamePort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelGamePort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGamePort"
        ctrl.EnableViewState = False
        ctrl.Text = "Game Port:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxGamePort control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxGamePort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxGamePort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxGamePort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The default game port used by the game server."
        Return ctrl
    End Function

    '''<summary>
    '''LabelQueryPort control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelQueryPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelQueryPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryPort"
        ctrl.EnableViewState = False
        ctrl.Text = "Query Port:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxQueryPort control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxQueryPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxQueryPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxQueryPort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The default query port used by the game server. Use the query port expression below to specify a formula to get the query port. For example game port + 10."
        Return ctrl
    End Function

    '''<summary>
    '''LabelRconPort control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRconPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelRconPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRconPort"
        ctrl.EnableViewState = False
        ctrl.Text = "RCon Port:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxRConPort control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxRConPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxRConPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxRConPort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The default rcon port used by the game server. Use the rcon port expression below to specify a formula to get the rcon port. For example game port + 10."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort1 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort1() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort1 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort1"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 1:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxCustomPort1 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCustomPort1() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxCustomPort1 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCustomPort1"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort2() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort2 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort2"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 2:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxCustomPort2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCustomPort2() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxCustomPort2 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCustomPort2"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort3 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort3() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort3 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort3"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 3:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxCustomPort3 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCustomPort3() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxCustomPort3 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCustomPort3"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort4() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort4 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort4"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 4:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxCustomPort4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCustomPort4() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxCustomPort4 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCustomPort4"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort5 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort5() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort5 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort5"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 5:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxCustomPort5 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCustomPort5() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxCustomPort5 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCustomPort5"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort6() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort6 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort6"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 6:"
        Return ctrl
    End Function

    '''<summary>
    '''NumericTextBoxCustomPort6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCustomPort6() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxCustomPort6 = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxCustomPort6"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
        Return ctrl
    End Function

    '''<summary>
    '''LabelCustomPort7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPort7() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCustomPort7 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPort7"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Port 7:"
        Return ctrl
    End Function

End Class
End Namespace
